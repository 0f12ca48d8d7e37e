Imports System.IO
Imports System
Imports System.Xml.Serialization
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.IO.Path
Imports System.Security.Cryptography
Imports System.Data.OracleClient
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic
Imports System.Data.Common
Imports System.Data


Partial Public Class NorvinixFunctions

#Region "Other Features"
    Public Function GenerateRNDCode(Optional ByVal AddMore As Boolean = False, Optional ByVal AddMore1 As Boolean = False) As String
        '
        Dim NumOne As Object
        Dim Charc As Object

        '
        Randomize()
        NumOne = Int(Rnd() * 26) + 64
        If NumOne <= 64 Then NumOne = 65
        '
        Charc = Int(Rnd() * 26) + 64 + 32
        If Charc <= 96 Then Charc = 97
        '
        If AddMore And AddMore1 Then
            Return Chr(NumOne) & Chr(Charc) & Int(Rnd() * 999999) + 1 & Date.Now.Second.ToString & Date.Now.Minute.ToString & Date.Now.Hour.ToString
        ElseIf AddMore Then
            Return Chr(NumOne) & Chr(Charc) & Int(Rnd() * 999999) + 1
        Else
            Return CStr(Int(Rnd() * 999999) + 1)
        End If
    End Function
    Public Function GenerateUID() As String
        Return System.Guid.NewGuid.ToString()
    End Function
    Public Sub SaveXml(ByVal filename As String, ByVal obj As Object)
        Dim serializer As XmlSerializer = New XmlSerializer(obj.GetType())
        Dim fs As New FileStream(filename, FileMode.Create)
        Try
            serializer.Serialize(fs, obj)
        Catch ex As Exception
            MsgBox(ex.InnerException.Message)
        End Try
        fs.Close()
    End Sub
    Public Function LoadXml(ByVal filename As String, ByVal objType As Type) As Object
        Try
            Dim serializer As XmlSerializer = New XmlSerializer(objType)
            Using fs As New FileStream(filename, FileMode.Open)
                Return serializer.Deserialize(fs)
            End Using
        Catch ex As Exception
            MsgBox(ex.InnerException.ToString(), vbCritical + vbOKOnly, ex.Message)
            Return ""
        End Try
    End Function
    Public Sub SaveBinary(ByVal filename As String, ByVal obj As Object)
        Dim path As System.IO.Stream = File.Create(filename)
        Dim binaryformatter As New BinaryFormatter
        Try

            binaryformatter.Serialize(path, obj)
        Catch ex As Exception
            MsgBox(ex.InnerException.Message)
        Finally
            path.Dispose()
        End Try
    End Sub
    Public Function LoadBinary(ByVal filename As String) As Object
        Dim path As System.IO.Stream = Nothing
        Dim binaryformatter As BinaryFormatter
        '
        Try
            path = File.Open(filename, FileMode.Open)
            binaryformatter = New BinaryFormatter
            If path.Length > 0 Then
                Return binaryformatter.Deserialize(path)
            Else
                Return ""
            End If
        Catch ex As Exception
            Return ""
        Finally
            If path IsNot Nothing Then path.Dispose()
        End Try

    End Function
    Public Function SuggestUser(Optional ByVal FileName As String = "suggest.cyc", Optional ByVal User2Write As String = "", Optional ByVal ReadingWriting As ReaderTypeOption = ReaderTypeOption.ReadType) As String
        Try
            Dim path As System.IO.Stream = File.Open(Application.StartupPath & "\" & FileName, FileMode.OpenOrCreate, FileAccess.ReadWrite)
            If ReadingWriting = ReaderTypeOption.WriteType Then
                path.SetLength(0)
                Dim Writer As New System.IO.StreamWriter(path)
                Writer.Write(User2Write)
                Writer.Dispose()
                path.Dispose()
                Return ""
            Else
                Dim Reader As New System.IO.StreamReader(path)
                Dim txt1 As String = Reader.ReadLine()
                Reader.Dispose()
                path.Dispose()
                Return txt1
            End If
        Catch ex As Exception
            Return ""
        End Try

    End Function
    Public Function systemVaraibleGetSet(ByVal FileName As String, Optional ByVal User2Write As String = "", Optional ByVal ReadingWriting As ReaderTypeOption = ReaderTypeOption.ReadType) As String
        Try
            If Not Directory.Exists(GlobalSettingsFolder) Then
                Directory.CreateDirectory(GlobalSettingsFolder)
            End If

            Dim path As System.IO.Stream = File.Open(GlobalSettingsFolder & FileName, FileMode.OpenOrCreate, FileAccess.ReadWrite)
            If ReadingWriting = ReaderTypeOption.WriteType Then
                path.SetLength(0)
                Dim Writer As New System.IO.StreamWriter(path)
                Writer.Write(User2Write)
                Writer.Dispose()
                path.Dispose()
                Return ""
            Else
                Dim Reader As New System.IO.StreamReader(path)
                Dim txt1 As String = Reader.ReadLine()
                Reader.Dispose()
                path.Dispose()
                Return txt1
            End If
        Catch ex As Exception
            Return ""
        End Try

    End Function
    Public Sub ViewGlobalObject(ByVal PathName As String, ByVal FName As String, ByVal filesystemName As String, ByVal DocOrFile_True_4_File_Else_False As Boolean)
        Try
            If PathName = "" Then Exit Sub
            If FName = "" Then Exit Sub
            Dim MsgReorganize As New Object_Display
            MsgReorganize.MdiParent = frmGlobalSMSCenter
            If DocOrFile_True_4_File_Else_False Then
                'Loading from File
                GenTool.SuggestUser("textfile.txt", PathName, ReaderTypeOption.WriteType)
                MsgReorganize.File2Load = GlobalTempFolderPath & "textfile.txt"
                MsgReorganize.TitleName = FName
                MsgReorganize.WindowState = FormWindowState.Normal
                MsgReorganize.Show()
                MsgReorganize.WindowState = FormWindowState.Maximized
            Else
                'Loading from Physical System
                MsgReorganize.File2Load = PathName
                Dim ext As String = MsgReorganize.File2Load.Substring(MsgReorganize.File2Load.LastIndexOf("."))
                Dim CheckType As String = ""
                If ext.Length > 2 Then
                    CheckType = ext.Substring(1, Math.Min(3, ext.Length - 1))
                End If

                If CheckType.ToLower = "doc" Or CheckType.ToLower = "docx" Then

                ElseIf CheckType.ToLower = "xls" Or CheckType.ToLower = "xlsx" Or CheckType.ToLower = "ppt" Or CheckType.ToLower = "pptx" Or CheckType.ToLower = "pub" Or CheckType.ToLower = "pubx" Then

                ElseIf CheckType.ToLower = "png" Or CheckType.ToLower = "jpg" Or CheckType.ToLower = "bmp" Then
                    Dim Img As New FrmPhoto
                    Img.TitleName = FName
                    Img.Tag = MsgReorganize.File2Load
                    Img.WindowState = FormWindowState.Normal
                    Img.Show()
                Else
                    MsgReorganize.TitleName = FName
                    MsgReorganize.WindowState = FormWindowState.Normal
                    MsgReorganize.File2Load = PathName
                    MsgReorganize.Show()
                    MsgReorganize.WindowState = FormWindowState.Maximized
                End If
            End If

        Catch ex As Exception
            GrabError(ex.Message, "ViewGlobalObject Event ::: btnKnowObject_Click")
        End Try
    End Sub

#End Region
#Region "Special Feature Added"

    Public Function ExtractZipCode(ByVal MobileNo As String) As String
        MobileNo = Trim(MobileNo)
        Dim rw() As String = MobileNo.Split(",")
        Dim NewMob As String = ""
        '
        For I As Long = 0 To rw.Length - 1
            If NewMob = "" Then
                NewMob = Trim(ZipCodeName) & Trim(Microsoft.VisualBasic.Right(rw(I), MobileMaxDigit - 1))
            Else
                NewMob &= "," & Trim(ZipCodeName) & Trim(Microsoft.VisualBasic.Right(rw(I), MobileMaxDigit - 1))
            End If
        Next
        Return NewMob
    End Function

    Public Function ValidateMobile(ByVal MobileNos As String) As String
        If MobileNos = "" Then
            Return ""
        End If
        MobileNos = Trim(MobileNos)
        Dim MobileList As String = ""
        Dim InvalidList As String = ""
        Dim rw() As String = MobileNos.Split(",")
        For I As Long = 0 To rw.Length - 1
            If rw(I).Length <= MobileMaxDigit Then
                If rw.Length - 1 = I Then
                    MobileList &= IIf(MobileList = "", rw(I), AddComm(rw(I)))
                Else
                    MobileList &= IIf(MobileList = "", rw(I), "," & rw(I))
                End If
            ElseIf rw(I).Length > AbnormalMobileDigit Then
                If rw.Length - 1 = I Then
                    MobileList &= IIf(MobileList = "", rw(I), AddComm(rw(I)))
                Else
                    MobileList &= IIf(MobileList = "", rw(I), "," & rw(I))
                End If
            Else
                If rw.Length - 1 = I Then
                    InvalidList &= AddComm(rw(I))
                Else
                    InvalidList &= IIf(InvalidList = "", rw(I), "," & rw(I))
                End If
            End If
        Next
        If Microsoft.VisualBasic.Left(MobileList.Trim, 1) = "," Then
            MobileList = Mid(MobileList, 2, Len(MobileList) - 1)
        End If
        Return MobileList & "**||**" & InvalidList
    End Function

    Private Function AddComm(ByVal sx As String) As String
        If Microsoft.VisualBasic.Right(Trim(sx), 1) = "," Then
            Return sx
        Else
            Return "," & sx
        End If
    End Function

#End Region

    Public Function getWholeWord(ByVal msg As String) As Long
        Dim CharLimit As Short = 160
        If msg.Length >= 300 Then
            CharLimit = 153
        End If

        Dim ax As Single = msg.Length / CharLimit
        Dim ay As Integer = msg.Length \ CharLimit
        If msg.Length <= CharLimit Then Return 1
        If ax - ay = 0 Then Return ay
        Return ay + 1
    End Function

    Public Function GetTypeValue(ByVal TypeName As String, ByVal TypeValue As String) As String
        Dim RetValue As String = ""
        If TypeName = "Int16" OrElse TypeName = "Int32" OrElse TypeName = "Int64" OrElse TypeName = "Double" Then
            RetValue = Val(TypeValue)
        ElseIf TypeName = "String" Then
            RetValue = addbackslash(TypeValue, NorvinixFunctions.DBType.DBString, False)
        ElseIf TypeName = "DateTime" Then
            Dim dte As Date
            If IsDate(TypeValue) Then
                dte = TypeValue
                RetValue = "'" & Format(dte, "yyyy-MM-dd") & "'"
            Else
                RetValue = "'" & "0000-00-00" & "'"
            End If
        Else
            RetValue = addbackslash(TypeValue, NorvinixFunctions.DBType.DBString, False)
        End If
        Return RetValue
    End Function

    Public Function getTableFields(ByVal SQL As String, Optional ByVal frmw As SendSMSProcess = Nothing) As String
        Dim ReturnStr As String = ""
        Try
            Dim dt As DataTable = DataSetDataTable(SQL)
            If Not dt Is Nothing AndAlso dt.Rows.Count > 0 Then
                For I As Short = 0 To dt.Columns.Count - 1
                    If Not frmw Is Nothing Then
                        Docountering(frmw.Bar2, frmw.lblCounter1, dt.Columns.Count, I, "")
                    End If
                    If ReturnStr = "" Then
                        ReturnStr = dt.Columns(I).ColumnName
                    Else
                        ReturnStr &= "," & dt.Columns(I).ColumnName
                    End If
                    Application.DoEvents()
                Next
            End If
            Return ReturnStr
        Catch ex As Exception
            Return ReturnStr
        End Try

    End Function

    Public Function getFieldValue(ByVal dt As DataTable) As String
        Dim ReturnStr As String = ""
        For I As Integer = 0 To dt.Columns.Count - 1
            If ReturnStr = "" Then
                ReturnStr = dt.Columns(I).ColumnName
            Else
                ReturnStr &= "," & dt.Columns(I).ColumnName
            End If
            Application.DoEvents()
        Next
        Return ReturnStr
    End Function

    Public Function getFieldValue(ByVal ds As DataSet) As String
        Dim ReturnStr As String = ""
        For I As Integer = 0 To ds.Tables(0).Columns.Count - 1
            If ReturnStr = "" Then
                ReturnStr = ds.Tables(0).Columns(I).ColumnName
            Else
                ReturnStr &= "," & ds.Tables(0).Columns(I).ColumnName
            End If
            Application.DoEvents()
        Next
        Return ReturnStr
    End Function


    Public Sub goSaveDatasetContent(ByVal ds As DataSet, ByVal tblName As String, ByVal UseExecuteTrans As Boolean, ByVal bar1 As ProgressBar)
        If ds Is Nothing OrElse ds.Tables(0).Rows.Count < 1 Then Exit Sub
        Dim fields As String = ""
        Dim vals As String
        Dim sqls As String
        Dim field As String
        Dim val As String
        Dim transCode As String
        Dim Condition As String
        Dim StrSQL As String

        Dim RowCount As Long
        Dim ColCount As Short
        fields = getFieldValue(ds)
        For RowCount = 0 To ds.Tables(0).Rows.Count - 1
            val = ""
            sqls = ""
            If Not bar1 Is Nothing Then
                Docountering(bar1, Nothing, ds.Tables(0).Rows.Count, RowCount, "")

            End If
            For ColCount = 0 To ds.Tables(0).Columns.Count - 1
                vals = IIf(ds.Tables(0).Rows(RowCount).IsNull(ColCount), "", ds.Tables(0).Rows(RowCount).Item(ColCount))
                If sqls = "" Then
                    sqls = GetTypeValue(ds.Tables(0).Columns(ColCount).DataType.Name, vals)
                Else
                    sqls = sqls & "," & GetTypeValue(ds.Tables(0).Columns(ColCount).DataType.Name, vals)
                End If
                field = ds.Tables(0).Columns(ColCount).ColumnName
                If val = "" Then
                    val = field & "=" & GetTypeValue(ds.Tables(0).Columns(ColCount).DataType.Name, vals)
                Else
                    val = val & "," & field & "=" & GetTypeValue(ds.Tables(0).Columns(ColCount).DataType.Name, vals)
                End If
            Next
            transCode = IIf(ds.Tables(0).Rows(RowCount).IsNull("Transcode"), "", ds.Tables(0).Rows(RowCount).Item("Transcode"))
            Condition = " TransCode=" & addbackslash(transCode, NorvinixFunctions.DBType.DBString, False)
            SQL = "Select TransCode from " & tblName & " where " & Condition
            If Not HasRows(SQL) Then
                StrSQL = "Insert Into " & tblName & " (" & fields & ") " & "VALUES" & " (" & sqls & ")"
            Else
                StrSQL = "Update " & tblName & " SET " & val & " Where " & Condition
            End If
            If UseExecuteTrans Then
                ExecuteTrans(StrSQL, TransType.SQLExecution)
            Else
                ExecuteDatabase(StrSQL, False)
            End If
            Application.DoEvents()
        Next
    End Sub

End Class
