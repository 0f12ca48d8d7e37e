Option Explicit On 
Imports System.Data.SqlServerCe

Imports System.Data.SqlClient
Imports System.ServiceProcess
Imports System.IO.Ports
Imports System.Configuration.Install
Imports System.Net.Mail
Imports System.Threading 'for thread functionality
Imports System.Data.Odbc
Imports System.IO

Imports System.Media



Partial Public Class NorvinixFunctions


    Private Function GenerateTbl(ByVal SchemaTable As DataTable) As String
        Dim GENERATE_TABLE_TEXT As String = ""
        For i As Integer = 0 To SchemaTable.Rows.Count - 1

            If SchemaTable.Rows(i)("TABLE_TYPE").ToString = "TABLE" Or SchemaTable.Rows(i)("TABLE_TYPE").ToString = "BASE TABLE" Then
                If GENERATE_TABLE_TEXT <> "" Then
                    GENERATE_TABLE_TEXT &= ";"
                End If
                GENERATE_TABLE_TEXT &= SchemaTable.Rows(i)("TABLE_NAME").ToString
            End If

        Next
        Return GENERATE_TABLE_TEXT
    End Function
 
    Public Function getActivationCode(ByVal CodeName As String) As String
        Dim CharCode As Integer
        Dim sumOfChar As Long
        Dim strCharCode As String
        Dim retVal As String
        retVal = ""
        sumOfChar = 0
        For CharCode = 1 To Len(CodeName)
            sumOfChar = sumOfChar + Asc(Mid(CodeName, CharCode, 1))
        Next

        strCharCode = Str(Format(sumOfChar, "0000"))
        retVal = ""
        For CharCode = 1 To Len(strCharCode)
            retVal = retVal & Asc(Mid(strCharCode, CharCode, 1))
        Next

        strCharCode = ""
        For CharCode = 1 To Len(retVal)
            sumOfChar = sumOfChar + Asc(Mid(retVal, CharCode, 1))
        Next
        strCharCode = Str(sumOfChar)
        For CharCode = 1 To Len(strCharCode)
            retVal = retVal & Asc(Mid(strCharCode, CharCode, 1))
        Next

        Return retVal
    End Function

    Public Function getActivationValue(ByVal CodeName As String) As String
        Return EncryptSQL(CodeName)
    End Function

    Public Function PasswordEncrypt(ByVal EncryptedAreSameAllOver As String) As String
        Try
            Dim retVal As String
            retVal = ""

            Dim A_A_ListPlusExtensions As String
            Dim A_A_ExtensionKey As String
            Dim Crap As String
            Dim A_A_ListExtensions As String
            Dim A_A_ExtensionListPointAppendNo As String
            A_A_ListPlusExtensions = ""
            A_A_ExtensionKey = ""
            Crap = ""
            A_A_ListExtensions = ""
            A_A_ExtensionListPointAppendNo = ""

            For A_A_ExtensionList = 1 To 3
                A_A_ListPlusExtensions = ""
                A_A_ExtensionKey = ""
                A_A_ListExtensions = ""
                Crap = ""
                A_A_ExtensionListPointAppendNo = ""

                Dim A_A_GenNumParts As Long = Int(Len(EncryptedAreSameAllOver) / 2)
                Dim A_A_GenNumPartsReverse As Long = Len(EncryptedAreSameAllOver) - A_A_GenNumParts
                A_A_ExtensionListPointAppendNo = Left(EncryptedAreSameAllOver, A_A_GenNumParts)
                Crap = Right(EncryptedAreSameAllOver, A_A_GenNumPartsReverse)
                Dim A_A_Counter As Long
                For A_A_Counter = 1 To Len(Crap)
                    Dim A_A_list As Long = Asc(Mid(Crap, A_A_Counter, 1))
                    A_A_ExtensionKey = Trim(Format(A_A_list, "000"))
                    A_A_ListPlusExtensions = A_A_ListPlusExtensions & A_A_ExtensionKey
                    Application.DoEvents()
                Next
                A_A_ListExtensions = ""
                For A_A_Counter = 1 To Len(A_A_ExtensionListPointAppendNo)
                    Dim A_A_list As Long = Asc(Mid(A_A_ExtensionListPointAppendNo, A_A_Counter, 1))
                    A_A_ExtensionKey = Trim(Format(A_A_list, "000"))
                    A_A_ListExtensions = A_A_ListExtensions & A_A_ExtensionKey
                    Application.DoEvents()
                Next
                EncryptedAreSameAllOver = A_A_ListPlusExtensions & A_A_ListExtensions
            Next
            retVal = A_A_ListPlusExtensions & A_A_ListExtensions
            Return retVal
        Catch ex As Exception
            Me("PasswordEncrypt(string value") = ex.Message
            Return ""
        End Try
    End Function

    Public Function PasswordDecrypt(ByVal EncryptedValue2Decrypt As String) As String
        Try
            Dim A_A_ListPlusExtensions As String
            Dim A_A_ExtensionKey As String
            Dim Crap As String
            Dim A_A_ListExtensions As String
            Dim A_A_ExtensionListPointAppendNo As String
            A_A_ListPlusExtensions = ""
            A_A_ExtensionKey = ""
            Crap = ""
            A_A_ListExtensions = ""
            A_A_ExtensionListPointAppendNo = ""
            For A_A_ExtensionList = 1 To 3
                A_A_ListPlusExtensions = ""
                A_A_ExtensionKey = ""
                A_A_ListExtensions = ""
                Crap = ""
                A_A_ExtensionListPointAppendNo = ""

                For A_A_Counter = 1 To Len(EncryptedValue2Decrypt)
                    Crap = Crap & Chr(Val(Mid(EncryptedValue2Decrypt, A_A_Counter, 3)))
                    Application.DoEvents()
                    A_A_Counter = A_A_Counter + 2
                Next
                Dim A_A_GenNumParts As Long = Int(Len(Crap) / 2)
                Dim A_A_GenNumPartsReverse As Long = Len(Crap) - A_A_GenNumParts
                A_A_ExtensionKey = Left(Crap, A_A_GenNumPartsReverse)
                A_A_ListPlusExtensions = Right(Crap, A_A_GenNumParts)

                Crap = A_A_ListPlusExtensions & A_A_ExtensionKey
                EncryptedValue2Decrypt = Crap
            Next
            Return Crap
        Catch ex As Exception
            Me("PasswordDecrypt") = ex.Message
            Return ""
        End Try
    End Function

    Public Function PasswordEncrypt(ByVal EncryptedAreNotSame As String, ByVal Difference As Boolean) As String
        Try
            Dim sPassword As String
            Dim A_A_ExtensionList As Integer
            Dim A_A_ExtensionHeaderString As String
            Dim sString As String
            Dim A_A_ExtensionGen As Integer
            Dim StartPos As Long
            Dim RandChar As Integer
            Dim rnum As Integer
            Dim rnum2 As Boolean
            sPassword = ""
            A_A_ExtensionHeaderString = ""

            'Use double encryption method
            sPassword = PassEncrypt2nD(EncryptedAreNotSame)

            A_A_ExtensionList = 1
            sString = ""
            Dim totalcharacters As Long
            Randomize()

            For StartPos = 1 To Len(sPassword) Step A_A_ExtensionList
                A_A_ExtensionList = CLng(Int((5 * Rnd()) + 1))
                If rnum2 = True Then
                    rnum2 = False
                    RandChar = CInt(Int((25) * Rnd()) + 1 + 64)
                Else
                    RandChar = CInt(Int((24) * Rnd()) + 33 + 64)
                    rnum2 = True
                End If
                If RandChar > 90 And RandChar < 97 Then RandChar = 90
                If RandChar > 122 Then RandChar = 122
                If RandChar < 65 Then RandChar = 65

                totalcharacters = StartPos + A_A_ExtensionList - 1
                sString = sString & Mid(sPassword, StartPos, A_A_ExtensionList) & Chr(RandChar)
                Application.DoEvents()
                StartPos = StartPos + A_A_ExtensionList - 1
            Next
            Return sString
        Catch ex As Exception
            Me("PasswordEncrypt(2 values") = ex.Message
            Return ""
        End Try
    End Function

    Public Function PasswordDecrypt(ByVal EncryptedValueToDecryp As String, ByVal Difference As Boolean) As String
        Try
            Dim sPasswordToDecrypt As String
            Dim DecChar As Long
            sPasswordToDecrypt = EncryptedValueToDecryp
            For DecChar = 64 To 123
                sPasswordToDecrypt = Replace(sPasswordToDecrypt, Chr(DecChar), "")
                Application.DoEvents()
            Next DecChar
            'Now decryp

            Return DecryptPass2nD(sPasswordToDecrypt)
        Catch ex As Exception
            Me("PasswordDecrypt(2 values)") = ex.Message
            Return ""
        End Try
    End Function

    Private Function PassEncrypt2nD(ByVal PinPass As String) As String
        Dim PinCrap As String = ""
        Dim PinLP As Long
        Dim PinPreLP As String
        Dim pOne As String
        Dim pTwo As String
        Dim pOL As String
        Dim pOR As String
        Dim lptOL As Long
        Dim lptOR As Long
        Dim lpCtr As Integer
        PinPreLP = ""
        pOne = ""
        pTwo = ""
        pOL = ""
        pOR = ""
        lptOL = 0
        lptOR = 0
        For lpCtr = 1 To 2
            PinPreLP = ""
            pOne = ""
            pTwo = ""
            pOL = ""
            pOR = ""
            lptOL = Int(Len(PinPass) / 2)
            lptOR = Len(PinPass) - lptOL
            pOL = Left(PinPass, lptOL)
            pOR = Right(PinPass, lptOR)
            Dim lpVal As Long
            For lpVal = 1 To Len(pOR)
                PinLP = Asc(Mid(pOR, lpVal, 1))
                pOne = Trim(Format(PinLP, "000"))
                PinPreLP = PinPreLP & pOne
                Application.DoEvents()
            Next
            pTwo = ""
            Dim lpZ As Long
            For lpZ = 1 To Len(pOL)
                PinLP = Asc(Mid(pOL, lpZ, 1))
                pOne = Trim(Format(PinLP, "000"))
                pTwo = pTwo & pOne
                Application.DoEvents()
            Next lpZ
            PinPass = PinPreLP & pTwo
        Next lpCtr

        PassEncrypt2nD = PinPreLP & pTwo
    End Function
    Private Function DecryptPass2nD(ByVal SecData As String) As String
        Dim lpCtr As Integer = 0
        Dim PinCrap As String = ""

        Dim PinLP As String
        Dim PinPreLP As String
        Dim lptOL As Long
        Dim lptOR As Long
        Dim pOne As String = ""
        Dim pTwo As String = ""
        Dim pOL As String = ""
        Dim pOR As String = ""
        Dim pTmp As String = ""
        Dim pTmp1 As String = ""
        Dim lpVal As Long
        Dim tmpStr As String = ""
        Dim tmpStr1 As String = ""
        Dim tmpStr3 As String = ""
        Dim tmpStr2 As String = ""
        Dim lptOLChar As Long = 0
        Dim lptORChar As Long = 0
        PinLP = ""
        PinPreLP = ""
        lptOL = 0
        lptOR = 0
        lpCtr = 1
        For lpCtr = 1 To 2
            pOne = ""
            pTwo = ""
            pOL = ""
            pOR = ""
            pOne = ""
            pTwo = ""
            For lpVal = 1 To Len(SecData)
                pTwo = pTwo & Chr(Val(Mid(SecData, lpVal, 3)))
                Application.DoEvents()
                lpVal = lpVal + 2
            Next
            lptOLChar = Int(Len(pTwo) / 2)
            lptORChar = Len(pTwo) - lptOLChar
            pTmp1 = Left(pTwo, lptORChar)
            pTmp = Right(pTwo, lptOLChar)
            pTwo = pTmp & pTmp1
            SecData = pTwo
        Next lpCtr
        DecryptPass2nD = pTwo
    End Function

    Public Function EncryptSQL(ByVal StrValue As String) As String
        Try
            Dim sPassword As String
            Dim A_A_ExtensionList As Integer
            Dim A_A_ExtensionHeaderString As String
            Dim sString As String
            Dim A_A_ExtensionGen As Integer
            Dim StartPos As Long
            Dim RandChar As Integer
            Dim rnum As Integer
            Dim rnum2 As Boolean
            sPassword = ""
            A_A_ExtensionHeaderString = ""

            'Use double encryption method
            sPassword = PassEncryptSQL(StrValue)

            A_A_ExtensionList = 1
            Randomize()
            sString = ""
            For StartPos = 1 To Len(sPassword) Step A_A_ExtensionList
                A_A_ExtensionList = CInt(Int((5 * Rnd()) + 1))
                If rnum2 = True Then
                    rnum2 = False
                    RandChar = CInt(Int((25) * Rnd()) + 1 + 64)
                Else
                    RandChar = CInt(Int((24) * Rnd()) + 33 + 64)
                    rnum2 = True
                End If

                If RandChar > 90 And RandChar < 97 Then RandChar = 90
                If RandChar > 122 Then RandChar = 122
                If RandChar < 65 Then RandChar = 65

                sString = sString & Mid(sPassword, StartPos, A_A_ExtensionList) & Chr(RandChar)
                Application.DoEvents()
                StartPos = StartPos + A_A_ExtensionList - 1
            Next
            Return sString
        Catch ex As Exception
            Me("EncryptSQL(string value") = ex.Message
            Return ""
        End Try
    End Function

    Public Function DecryptSQL(ByVal StrValue As String) As String
        Try
            Dim sPasswordToDecrypt As String
            Dim DecChar As Long
            sPasswordToDecrypt = StrValue
            For DecChar = 64 To 123
                sPasswordToDecrypt = Replace(sPasswordToDecrypt, Chr(DecChar), "")
                Application.DoEvents()
            Next DecChar
            'Now decryp

            Return DecryptPassSQL(sPasswordToDecrypt)
        Catch ex As Exception
            Me("DecryptSQL string value") = ex.Message
            Return ""
        End Try
    End Function

    Private Function PassEncryptSQL(ByVal PinPass As String) As String
        Dim PinCrap As String = ""
        Dim PinLP As Long
        Dim pOne As String = ""
        Dim pTwo As String = ""
        Dim pOL As String = ""
        Dim pOR As String = ""
        Dim lptOL As Long = 0
        Dim lptOR As Long = 0

        lptOL = Int(Len(PinPass) / 2)
        lptOR = Len(PinPass) - lptOL
        pOL = Left(PinPass, lptOL)
        pOR = Right(PinPass, lptOR)
        Dim lpVal As Long
        For lpVal = 1 To Len(pOR)
            PinLP = Asc(Mid(pOR, lpVal, 1))
            pOne = pOne & Trim(Format(PinLP, "000"))
            Application.DoEvents()
        Next
        pTwo = ""
        Dim lpZ As Long
        For lpZ = 1 To Len(pOL)
            PinLP = Asc(Mid(pOL, lpZ, 1))
            pTwo = pTwo & Trim(Format(PinLP, "000"))
            Application.DoEvents()
        Next lpZ
        Return pOne & pTwo
    End Function

    Private Function DecryptPassSQL(ByVal SecData As String) As String
        Dim lpVal As Long
        Dim tmpStr As String = ""
        Dim tmpStr1 As String = ""
        Dim tmpStr3 As String = ""
        Dim tmpStr2 As String = ""
        Dim lptOLChar As Long = 0
        Dim lptORChar As Long = 0

        For lpVal = 1 To Len(SecData)
            tmpStr2 = tmpStr2 & Chr(Val(Mid(SecData, lpVal, 3)))
            Application.DoEvents()
            lpVal = lpVal + 2
        Next
        lptOLChar = Int(Len(tmpStr2) / 2)
        lptORChar = Len(tmpStr2) - lptOLChar

        tmpStr3 = Left(tmpStr2, lptORChar)
        tmpStr1 = Right(tmpStr2, lptOLChar)
        tmpStr2 = tmpStr1 & tmpStr3
        Return tmpStr2

    End Function

    Private Function CreateFolderNow(ByVal FolderName As String) As Boolean
        If Not System.IO.Directory.Exists(FolderName) Then
            System.IO.Directory.CreateDirectory(FolderName)
        End If
        Return System.IO.Directory.Exists(FolderName)
    End Function

    Public Sub FillComboBoxOrListBox(ByRef ctl As Control)
        Try
            Dim ds As DataSet = DataSetData()
            If TypeOf ctl Is ComboBox Then
                Dim cb As ComboBox = CType(ctl, ComboBox)
                cb.Items.Clear()
                For n As Integer = 0 To ds.Tables(0).Rows.Count - 1
                    Application.DoEvents()
                    cb.Items.Add(ds.Tables(0).Rows(n)(0).ToString)
                Next

            ElseIf TypeOf ctl Is ListBox Then
                Dim lb As ListBox = CType(ctl, ListBox)
                lb.Items.Clear()
                For n As Integer = 0 To ds.Tables(0).Rows.Count - 1
                    Application.DoEvents()
                    lb.Items.Add(ds.Tables(0).Rows(n)(0).ToString)
                Next
            End If
        Catch ex As Exception
            Me("") = ex.Message
        End Try
    End Sub

    Public Sub FillGridBind(ByRef grd As DataGridView, ByRef PleaseWaitCtl As Control, _
     Optional ByVal IncludeHeader As Boolean = True)
        Dim PleaseWaitScreen As PleaseWait = CType(PleaseWaitCtl, PleaseWait)
        If Not PleaseWaitScreen Is Nothing Then
            PleaseWaitScreen.Start = True
        End If
        Try
            Dim i As Short = 0
            Dim cHeader As String
            Application.DoEvents()
            Dim ds As DataSet = DataSetData()

            grd.DataSource = Nothing
            grd.ColumnCount = 0
            grd.RowCount = 1

            grd.DataSource = ds.Tables(0).DefaultView
            If grd.Columns(0).HeaderText.ToString.Trim = "" Then
                For i = 0 To grd.RowCount - 1
                    If Not grd.Rows(i).Cells(0).Value <> "" Then
                        If i > 1 Then
                            grd.Columns.Remove("")
                            Exit For
                        End If
                    End If
                Next
            End If
            For i = 0 To grd.ColumnCount - 1
                cHeader = grd.Columns(i).HeaderText
                If CLVar._CharacterCasing = CLVar.CharacterCasingOption.LowerCase Then
                    cHeader = cHeader.ToLower
                ElseIf CLVar._CharacterCasing = CLVar.CharacterCasingOption.UpperCase Then
                    cHeader = cHeader.ToUpper
                End If
                grd.Columns(i).HeaderText = cHeader
            Next
        Catch ex As Exception
            Me("") = ex.Message
            If CLVar._DisplayGridError Then
                MessageBox.Show("Error ocured and the grid cannot be populated, please try again", _
                "Error", MessageBoxButtons.OK)
            End If
        End Try
        If Not PleaseWaitScreen Is Nothing Then
            PleaseWaitScreen.Start = False
        End If
    End Sub
End Class
