Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  —\Œ¾µ‚½•¶š—ñ‚È‚Çi“™‚ğŒŸõ‚·‚é‚½‚ß‚Ìw—ñ‰»‚³‚ê‚½ƒŠƒ\[ƒX ƒNƒ‰ƒXB
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  ‚±‚ÌƒNƒ‰ƒX‚ÅˆÛÏŒyŒ¸XMLƒR[ƒhŞØSŒ§š¤J‚³‚ê‚Ä‚¢‚éŞØS—»ƒ\ƒ[ƒX ƒuƒŠƒvw—ñ‰»‚³‚ê‚½ƒŠƒ\[ƒX ƒNƒ‰ƒX Œ`®B
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("CalcYears.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  ‚±‚Ì‹‘®•¶š—ñƒŠƒ\[ƒX‚ğg—p‚·‚é‚·‚×‚Ä‚ÌƒŠƒ\[ƒX ƒ‹ƒbƒNƒAƒbƒv‚ÉŠÖ‚·‚é
        '''  Œ»İ‚ÌƒXƒŒƒbƒh‚ÌCurrentUICultureƒvƒƒpƒeƒB‚ğã‘‚«‚µ‚Ü‚·B
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property
    End Module
End Namespace
