''' <summary>
''' H0562QF 商品ラベル印刷: the settings read at start, the shared objects and the common checks.
''' </summary>
Public Module modH0562QF

    Public Const gstrPGMID As String = "H0562QF"

    Public gintIni会社 As Integer                       '会社
    Public gintIni店舗 As Integer                       '店舗
    Public gintIni端末 As Integer                       '端末
    Public glngIni担当者 As Long                        '担当者
    Public gintIni担当Level As Integer
    Public gstrIniCSV_WRITE_PATHLast As String
    Public gintSyohnTenpoLock As Integer               '商品検索を店舗で絞る(0:全店)
    Public gsng補正値_X As Single                       '印字補正(mm)
    Public gsng補正値_Y As Single

    ''' <summary>
    ''' The labels of an A4 print, one entry a copy; filled by Print_MyA4, read by the reports.
    ''' </summary>
    Public glstItem As New List(Of clsLabelTag.typeSATO.Item)

    Public gobjCommDB As clsCommDB
    Public gobjTanto As clsTANTO
    Public gobjPassWord As frmPassWord
    Public gobjSYOHN As clsSYOHN
    Public gobjSYOHN_H As clsSYOHN_H
    Public gFrmMs_Get As frmMs_Get

    ''' <summary>
    ''' Reads Ini\初期設定.xml into gobjCommDB and the globals, and creates the shared objects.
    ''' False, after a message, when the file is missing or unreadable.
    ''' </summary>
    Public Function fncStartMain() As Boolean
        Dim xs As New XmlSerializer(GetType(Xml初期設定))
        gobjCommDB = New clsCommDB
        Try
            Using sr As New StreamReader(clsCommDB.fncFileName(), Encoding.GetEncoding("Shift_JIS"))
                gobjCommDB.Xml初期設定 = CType(xs.Deserialize(sr), Xml初期設定)
            End Using
        Catch ex As Exception
            MessageBox.Show("設定ファイル(初期設定.xml)が読み込めません。" & vbCrLf & ex.Message, "確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End Try
        With gobjCommDB.Xml初期設定
            gintIni会社 = fncCheck_CInt(.Xml会社)
            gintIni店舗 = fncCheck_CInt(.Xml店舗)
            gintIni端末 = fncCheck_CInt(.Xml端末)
            glngIni担当者 = CLng(fncCheck_CDec(.Xml担当者))
            gintIni担当Level = fncCheck_CInt(.Xml担当Level)
            gstrIniCSV_WRITE_PATHLast = "" & .XmlCSV_WRITE_PATHLast
            gintSyohnTenpoLock = fncCheck_CInt(.XmlSyohnTenpoLock)
        End With
        gobjTanto = New clsTANTO
        gobjPassWord = New frmPassWord
        gobjSYOHN = New clsSYOHN
        gobjSYOHN_H = New clsSYOHN_H
        gFrmMs_Get = New frmMs_Get
        Return True
    End Function

    ''' <summary>
    ''' Opens gobjCommDB.mcnnMate on the database the settings name; "" or the message to show.
    ''' </summary>
    Public Function fncInitDB() As String
        Dim csb As New NpgsqlConnectionStringBuilder
        With gobjCommDB.Xml初期設定
            csb.Host = .XmlDB_Host
            csb.Port = fncCheck_CInt(.XmlDB_Port)
            csb.Database = .XmlDB_Name
            csb.Username = .XmlDB_User
            csb.Password = .XmlDB_Password
        End With
        Try
            gobjCommDB.mcnnMate = New NpgsqlConnection(csb.ConnectionString)
            gobjCommDB.mcnnMate.Open()
        Catch ex As Exception
            Return "データベースに接続できません。" & vbCrLf & ex.Message
        End Try
        Return ""
    End Function

    ''' <summary>
    ''' The number in a text box, 0 when the text is not a number.
    ''' </summary>
    Public Function fncCheck_CInt(ByVal strText As String) As Integer
        Dim intRet As Integer
        If Not Integer.TryParse(Trim(strText), intRet) Then
            intRet = 0
        End If
        Return intRet
    End Function

    Public Function fncCheck_CDec(ByVal strText As String) As Decimal
        Dim decRet As Decimal
        If Not Decimal.TryParse(Trim(strText), decRet) Then
            decRet = 0
        End If
        Return decRet
    End Function

    ''' <summary>
    ''' True for a JAN code: 8 or 13 digits whose last is the modulus-10 check digit (weights 3 and
    ''' 1 from the right). Otherwise a message, unless blnNoMsg, and False.
    ''' </summary>
    Public Function fncCheckJAN_Tool(ByVal strJAN As String, ByVal blnNoMsg As Boolean) As Boolean
        Dim intSum As Integer
        Dim i As Integer
        Dim blnRet As Boolean = Regex.IsMatch("" & strJAN, "^([0-9]{8}|[0-9]{13})$")
        If blnRet Then
            For i = 1 To strJAN.Length - 1
                intSum += CInt(Val(strJAN.Chars(strJAN.Length - 1 - i))) * If(i Mod 2 = 1, 3, 1)
            Next
            blnRet = ((10 - intSum Mod 10) Mod 10 = CInt(Val(strJAN.Chars(strJAN.Length - 1))))
        End If
        If Not blnRet AndAlso Not blnNoMsg Then
            MessageBox.Show("ＪＡＮコードが正しくありません", "確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
        Return blnRet
    End Function

End Module
