''' <summary>
''' Keeps an address book of records (name, address, phone, birthday) in an array that grows and
''' shrinks with ReDim Preserve, and lets the user page through, add, edit, delete, load and save
''' them from one form. The handlers share three fields: DBCount is the number of valid records,
''' NowIndex is the record shown, and NewData tells whether the form holds an entry not yet stored
''' in the array. Navigation and deletion copy a record into the controls through ShowDB, and
''' registration copies the controls back through UpdateDB, so NowIndex must point inside the array
''' before either is called. Files are comma-separated text in the system default encoding, one
''' record per line, written with CsvField quoting and read back with a TextFieldParser.
''' </summary>
Public Class Form1

#Region "内部定義"
    ''' <summary>
    ''' 住所録データベースのレコードのデータ型
    ''' </summary>
    Private Structure DBField
        Dim Name As String
        Dim Address As String
        Dim Tel As String
        Dim Birthday As Date
    End Structure
#End Region
#Region "内部変数定義"
    ''' <summary>
    ''' 住所録データベースの内容
    ''' </summary>
    Private DB() As DBField
    ''' <summary>
    ''' The valid record count is kept apart from the array length, because after an empty or failed
    ''' open the array holds one default element while the count is zero.
    ''' </summary>
    Private DBCount As Integer
    ''' <summary>
    ''' Zero-based index of the record shown; the label shows it plus one, e.g. index 2 of 5 appears
    ''' as "登録 3/5".
    ''' </summary>
    Private NowIndex As Integer
    ''' <summary>
    ''' True while the form holds input that Register must append as a new record rather than write
    ''' over DB(NowIndex).
    ''' </summary>
    Private NewData As Boolean
#End Region
#Region "フォームロード・実行処理"
    ''' <summary>
    ''' 画面が初表示されるときに呼ばれる関数
    ''' </summary>
    ''' <param name="sender">オブジェクトの発生元</param>
    ''' <param name="e">メソッドの引数</param>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '内部変数の初期化
        DBCount = 0     '住所録の件数をクリア
        NowIndex = 0    '現在表示中の住所録レコード番号をクリア
        NewData = True  '新規入力モードに設定
    End Sub
    ''' <summary>
    ''' 「<」（前へ）がクリックされたときの処理
    ''' </summary>
    ''' <param name="sender">オブジェクトの発生元</param>
    ''' <param name="e">メソッドの引数</param>
    Private Sub BackButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackButton.Click
        ' Index 0 is the first record, so there is nothing before it.
        If NowIndex = 0 Then    '現在表示中のレコードが先頭レコードの場合
            Exit Sub            'そのまま終わります
        End If
        NowIndex = NowIndex - 1     '表示中のレコード番号を減算（１つ前のレコードを表示）
        'ラベルに現在表示中のレコード番号を表示
        NumberLabel.Text = "登録 " & (NowIndex + 1).ToString & "/" & DBCount.ToString
        ShowDB()    '表示中のレコードの内容をフォームの部品に表示
        NewData = False             '新規入力モードを解除
    End Sub
    ''' <summary>
    ''' 「>」（次へ）がクリックされたときの処理
    ''' </summary>
    ''' <param name="sender">オブジェクトの発生元</param>
    ''' <param name="e">メソッドの引数</param>
    Private Sub NextButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextButton.Click
        ' With an empty book DBCount - 1 is -1, so index 0 >= -1 also exits here and ShowDB never
        ' reads a missing record.
        If NowIndex >= DBCount - 1 Then   '現在表示中のレコードが最後のレコードの場合
            Exit Sub            'そのまま終わります
        End If
        NowIndex = NowIndex + 1     '表示中のレコード番号を加算（１つ次のレコードを表示）
        'ラベルに現在表示中のレコード番号を表示
        NumberLabel.Text = "登録 " & (NowIndex + 1).ToString & "/" & DBCount.ToString
        ShowDB()    ' 表示中のレコードの内容をフォームの部品に表示
        NewData = False             '新規入力モードを解除
    End Sub
    ''' <summary>
    ''' 「新規入力」ボタンがクリックされた時の処理
    ''' </summary>
    ''' <param name="sender">オブジェクトの発生元</param>
    ''' <param name="e">メソッドの引数</param>
    Private Sub NewButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewButton.Click
        'フォームの部品の内容を空欄にクリア
        ClearData()
        '新規入力モードに設定
        NewData = True
    End Sub
    ''' <summary>
    ''' 「登録」ボタンがクリックされたときの処理
    ''' </summary>
    ''' <param name="sender">オブジェクトの発生元</param>
    ''' <param name="e">メソッドの引数</param>
    Private Sub UpdateButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateButton.Click
        'データベースに１レコードを追加し、現在の内容を反映
        If NewData Then                                         '新規入力モードの場合
            ' Growing the count before allocating makes the new record the last one, e.g. count 2
            ' becomes 3 and the index becomes 2.
            DBCount += 1                                        '住所録の件数を1件追加
            NowIndex = DBCount - 1                              '表示中の住所録ページには追加されたレコードのページを設定
            ' Preserve keeps the existing records; on the first registration the array may still
            ' be Nothing, and ReDim creates it.
            ReDim Preserve DB(NowIndex)                         '現在の住所録件数に領域を変更
            NumberLabel.Text = "登録 " & (NowIndex + 1).ToString & "/" & DBCount.ToString
                                                                '新規入力モードを解除
            NewData = False
        End If

        ' In both modes this writes the controls into DB(NowIndex), so when not adding it
        ' overwrites the record being shown.
        UpdateDB()                                              'フォームの部品の内容を現在表示中の住所録に反映

    End Sub
    ''' <summary>
    ''' 「削除」ボタンがクリックされたときの処理
    ''' </summary>
    ''' <param name="sender">オブジェクトの発生元</param>
    ''' <param name="e">メソッドの引数</param>
    Private Sub DeleteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteButton.Click
        ' In new-entry mode nothing has been stored yet, so Delete discards the typed input
        ' instead of removing a record.
        If NewData Or DBCount = 0 Then  '新規入力モードの場合
            If DBCount = 0 Then             'データベースが空の場合
                ClearData()                 'フォームの部品の内容を空にクリア
                NewData = True              '新規入力モードに設定
            Else
                ' NowIndex still points at the record shown before New was pressed, so that record
                ' is restored.
                ShowDB()                    'フォームの部品に現在表示中の住所録の内容を入力
                NewData = False             '新規入力モードを解除
            End If
        Else
            ' データベースから現在表示中のレコードを削除
            For i As Integer = NowIndex + 1 To DBCount - 1
                ' Shifts each later record down one slot over the deleted one, e.g. with 4 records
                ' and index 1, slots 2 and 3 move to 1 and 2.
                DB(i - 1) = DB(i)
            Next
            DBCount -= 1                'データベースの件数を1件減算
            ' Trims the duplicated last slot; when the count reaches 0 the upper bound -1 leaves a
            ' zero-length array.
            ReDim Preserve DB(DBCount - 1)
            If DBCount = 0 Then         'データベースが空になった
                NowIndex = 0
                ClearData()             'フォームの部品の内容を空にクリア
                NewData = True          '新規入力モードに設定
                NumberLabel.Text = "登録 0/0"
            Else
                If NowIndex > DBCount - 1 Then
                    ' Deleting the last record leaves the index past the end, so it moves back to
                    ' the new last record, e.g. index 3 becomes 2 when 3 records remain.
                    NowIndex = DBCount - 1
                End If
                ShowDB()                'フォームの部品に現在表示中の住所録の内容を入力
                NumberLabel.Text = "登録 " & (NowIndex + 1).ToString & "/" & DBCount.ToString
            End If
        End If
    End Sub
    ''' <summary>
    ''' 「開く」ボタンがクリックされたときの処理
    ''' </summary>
    ''' <param name="sender">オブジェクトの発生元</param>
    ''' <param name="e">メソッドの引数</param>
    Private Sub OpenButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenButton.Click
        Dim FileName As String
        Dim result As DialogResult

        result = DBOpenDialog.ShowDialog
        If result = Windows.Forms.DialogResult.OK Then
            FileName = DBOpenDialog.FileName
            Dim db_reader As IO.StreamReader = Nothing
            Dim field() As String
            Try
                ' The count is reset before reading, so the records held before are replaced by
                ' the file's contents.
                DBCount = 0
                db_reader = New IO.StreamReader(FileName, System.Text.Encoding.Default)
                Do While Not db_reader.EndOfStream
                    ' A line with fewer than four fields, or a fourth field CDate cannot read,
                    ' raises an exception that is handled below. A field in double quotes may
                    ' hold commas (see CsvField).
                    field = New FileIO.TextFieldParser(New IO.StringReader(db_reader.ReadLine)) With {.Delimiters = {","}, .TrimWhiteSpace = False}.ReadFields()
                    ' The array grows by one slot per line read, so after the loop its length
                    ' equals DBCount.
                    ReDim Preserve DB(DBCount)
                    With DB(DBCount)
                        .Name = field(0)
                        .Address = field(1)
                        .Tel = field(2)
                        .Birthday = CDate(field(3))
                    End With
                    DBCount += 1
                Loop
            Catch ex As Exception
                MessageBox.Show("次のエラーが発生したため開けません。" & vbCrLf & ex.Message, "簡易住所録")
                ' Any read error discards the partly loaded records and returns the form to an
                ' empty book in new-entry mode.
                ReDim DB(0)
                DBCount = 0
                NowIndex = 0
                NewData = True
                Me.Text = "簡易住所録"
                NumberLabel.Text = "登録 0/0"
                ClearData()
                Exit Sub
            Finally
                ' The reader is closed on success and on error; it stays Nothing if the file could
                ' not be opened.
                If Not db_reader Is Nothing Then
                    db_reader.Close()
                    db_reader.Dispose()
                End If
            End Try

            If DBCount = 0 Then         '空のファイルの場合
                ' An empty file leaves one default element allocated while the count stays zero.
                ReDim DB(0)
                NowIndex = 0
                NewData = True
                Me.Text = "簡易住所録 - " & FileName
                NumberLabel.Text = "登録 0/0"
                ClearData()
                Exit Sub
            End If

            NowIndex = 0
            NewData = False
            Me.Text = "簡易住所録 - " & FileName
            NumberLabel.Text = "登録 " & (NowIndex + 1).ToString & "/" & DBCount.ToString
            ShowDB()
        End If
    End Sub
    ''' <summary>
    ''' 「保存」ボタンがクリックされた場合に呼ばれるルーチン
    ''' </summary>
    ''' <param name="sender">オブジェクトの発生元</param>
    ''' <param name="e">メソッドの引数</param>
    Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        Dim FileName As String
        Dim result As DialogResult
        ' Saving needs at least one record; otherwise the dialog is not shown.
        If DBCount = 0 Then
            MessageBox.Show("何も登録されていないので保存できません。", "簡易住所録")
            Exit Sub
        End If

        result = DBSaveDialog.ShowDialog
        If result = Windows.Forms.DialogResult.OK Then
            FileName = DBSaveDialog.FileName
            Dim db_writer As IO.StreamWriter = Nothing
            Try
                ' False truncates an existing file instead of appending to it.
                db_writer = New IO.StreamWriter(FileName, False, System.Text.Encoding.Default)
                For i As Integer = 0 To DBCount - 1
                    With DB(i)
                        db_writer.Write(CsvField(.Name) & ",")
                        db_writer.Write(CsvField(.Address) & ",")
                        db_writer.Write(CsvField(.Tel) & ",")
                        ' The date is written without CsvField because this pattern puts no comma
                        ' in it; CDate reads it back on open.
                        db_writer.WriteLine(.Birthday.ToString("yyyy/MM/dd"))
                    End With
                Next
                ' The title changes only after every record has been written; an exception skips
                ' this line.
                Me.Text = "簡易住所録 - " & FileName
            Catch ex As Exception
                MessageBox.Show("次のエラーが発生したため保存できません。" & vbCrLf & ex.Message, "簡易住所録")
            Finally
                If Not db_writer Is Nothing Then
                    db_writer.Close()
                    db_writer.Dispose()
                End If
            End Try
        End If
    End Sub
    ''' <summary>
    ''' 「終了」ボタンがクリックされたとき呼ばれるルーチン
    ''' </summary>
    ''' <param name="sender">オブジェクトの発生元</param>
    ''' <param name="e">メソッドの引数</param>
    Private Sub ExitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitButton.Click
        Application.Exit()
    End Sub
#End Region
#Region "補助関数"
    ''' <summary>
    ''' 表示中の住所録データをフォームに表示する
    ''' </summary>
    Private Sub ShowDB()
        ' Precondition: DB is allocated and NowIndex lies in 0 to DBCount - 1.
        With DB(NowIndex)
            NameBox.Text = .Name
            AddressBox.Text = .Address
            TelBox.Text = .Tel
            BirthdayBox.Value = .Birthday
        End With
    End Sub
    ''' <summary>
    ''' フォームの現在の内容を住所録データに反映
    ''' </summary>
    Private Sub UpdateDB()
        ' Writes into the array element itself through With, so the stored record changes in
        ' place.
        With DB(NowIndex)
            .Name = NameBox.Text
            .Address = AddressBox.Text
            .Tel = TelBox.Text
            .Birthday = BirthdayBox.Value
        End With
    End Sub
    ''' <summary>
    ''' フォームの部品を空にする
    ''' </summary>
    Private Sub ClearData()
        NameBox.Text = ""
        AddressBox.Text = ""
        TelBox.Text = ""
        ' A blank entry starts with today's date, since the birthday control always holds a date.
        BirthdayBox.Value = Date.Today
    End Sub
    ''' <summary>
    ''' カンマや「"」を含む項目を「"」で囲み、CSVの１項目にする
    ''' </summary>
    Private Function CsvField(ByVal text As String) As String
        ' Only text with a comma or a double quote is quoted; other text is returned unchanged.
        If text.Contains(",") Or text.Contains("""") Then
            ' Each quote is doubled inside the enclosing quotes, e.g. a"b,c becomes "a""b,c",
            ' which the TextFieldParser in Open reads back as a"b,c.
            Return """" & text.Replace("""", """""") & """"
        End If
        Return text
    End Function
#End Region

End Class
