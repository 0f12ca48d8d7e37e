Imports System.Security.Cryptography
Imports System.Data.OleDb
Imports Microsoft.Win32
Imports System.Management
Imports System.Drawing.Imaging
Imports System.Drawing
Imports System.Reflection
Imports System.Data.SqlServerCe
Imports System.Data.SqlClient
Imports System.Data.OracleClient


Partial Public Class NorvinixFunctions

    Public Sub FillCombos(ByVal combo1 As Control, ByVal combo2 As Control, ByVal combo3 As Control)

        Try

            If combo1 Is Nothing Or combo2 Is Nothing Or combo3 Is Nothing Then Exit Sub
            If CLVar._ConnectionString = "" Then Exit Sub
            If _CommandText = "" Then Exit Sub

            Dim myDs As DataSet = DataSetData()

            If TypeOf combo1 Is ComboBox Then
                Dim myFirstCombo As ComboBox = CType(combo1, ComboBox)
                Dim mySecondCombo As ComboBox = CType(combo2, ComboBox)
                Dim myThirdCombo As ComboBox = CType(combo3, ComboBox)

                myFirstCombo.Items.Clear()
                mySecondCombo.Items.Clear()
                myThirdCombo.Items.Clear()
                For i As Long = 0 To myDs.Tables(0).Rows.Count - 1
                    Application.DoEvents()
                    If myDs.Tables(0).Columns.Count <= 1 Then
                        myFirstCombo.Items.Add(myDs.Tables(0).Rows(i)(0).ToString)
                    ElseIf myDs.Tables(0).Columns.Count = 2 Then
                        myFirstCombo.Items.Add(myDs.Tables(0).Rows(i)(0).ToString)
                        mySecondCombo.Items.Add(myDs.Tables(0).Rows(i)(1).ToString)
                    Else
                        myFirstCombo.Items.Add(myDs.Tables(0).Rows(i)(0).ToString)
                        mySecondCombo.Items.Add(myDs.Tables(0).Rows(i)(1).ToString)
                        myThirdCombo.Items.Add(myDs.Tables(0).Rows(i)(2).ToString)
                    End If
                Next

            ElseIf TypeOf combo1 Is ListBox Then
                Dim myFirstCombo As ListBox = CType(combo1, ListBox)
                Dim mySecondCombo As ListBox = CType(combo2, ListBox)
                Dim myThirdCombo As ListBox = CType(combo3, ListBox)

                myFirstCombo.Items.Clear()
                mySecondCombo.Items.Clear()
                myThirdCombo.Items.Clear()
                For i As Long = 0 To myDs.Tables(0).Rows.Count - 1

                    Application.DoEvents()
                    If myDs.Tables(0).Columns.Count <= 1 Then
                        myFirstCombo.Items.Add(myDs.Tables(0).Rows(i)(0).ToString)
                    ElseIf myDs.Tables(0).Columns.Count = 2 Then
                        myFirstCombo.Items.Add(myDs.Tables(0).Rows(i)(0).ToString)
                        mySecondCombo.Items.Add(myDs.Tables(0).Rows(i)(1).ToString)
                    Else
                        myFirstCombo.Items.Add(myDs.Tables(0).Rows(i)(0).ToString)
                        mySecondCombo.Items.Add(myDs.Tables(0).Rows(i)(1).ToString)
                        myThirdCombo.Items.Add(myDs.Tables(0).Rows(i)(2).ToString)
                    End If

                Next
            End If
            CommandText = "" 'reset sql command text after DataSetData() is used

        Catch ex As Exception
            ErrorMessage = ex.Message
        End Try

    End Sub
    Public Sub FreezeControl(ByVal frmC As Control)
        Try

            If CLVar.Freeze = 1 Then 'check if user wants to freeze background

                Dim oBtn As New Control
                Dim frmBtn As Button
                For Each oBtn In frmC.Controls

                    If TypeOf oBtn Is Button Then
                        frmBtn = CType(oBtn, Button)
                        frmBtn.Enabled = False
                    End If
                Next

                frmC.Enabled = False 'disable the whole form so that all the other components can't be worked on such as the menu bar

            End If
        Catch ex As Exception
            ErrorMessage = ex.Message
        End Try
    End Sub
    Public Function Getpercentage(ByVal MinNumber As Long, ByVal MaxNumber As Long) As String
        Try
            MinNumber = MinNumber + 1 'add to the current number since the counting can be 0 to max
            Dim myPercentage As Int16
            myPercentage = CInt((MinNumber / MaxNumber) * 100)
            Return IIf(myPercentage > 100, 100, myPercentage)


        Catch ex As Exception
            Return 0
        End Try
    End Function
    Public Sub Docountering(ByVal Bars As ProgressBar, ByVal lblBoard As Control, ByVal TotalCount As Integer, ByVal CurrentCount As Integer, Optional ByVal AddtionalCaptionMsg As String = "")


        'why we didnt use the default percentage is because its staring from 0 to 1
        'we want it to be 1 to 100 so we have to add +1 to current itteration number
        'but this has the chances of being a div by 0 when TotalCount = 0 that is why there is no -1 at then end as well

        If Bars Is Nothing Or TotalCount = 0 Then Exit Sub
        Bars.Visible = True
        CurrentCount = CurrentCount + 1
        Dim myPercentage As Int16
        myPercentage = CInt((CurrentCount / TotalCount) * 100)
        myPercentage = IIf(myPercentage > 100, 100, myPercentage)
        Bars.Value = myPercentage
        If Not lblBoard Is Nothing Then
            lblBoard.Text = AddtionalCaptionMsg + myPercentage.ToString + " %"
            lblBoard.Visible = True
        End If
        Application.DoEvents()
    End Sub
    Public Function ValidateControls(ByVal _frm As Control) As Boolean
        Dim oControl As Control = Nothing
        Dim myResults As Boolean = False

        Try

            oControl = New Control
            'first try for validations
            For Each oControl In _frm.Controls
                Dim myControlAuthenticate As Boolean = False
                Try
                    myControlAuthenticate = CBool(Me.GetObjectProp(oControl, "Authenticate"))
                Catch ex As Exception
                    myControlAuthenticate = False
                End Try

                If myControlAuthenticate = True Then
                    If Trim(GetObjectProp(oControl, "Text")) = "" Then
                        MessageBox.Show(GetObjectProp(oControl, "AuthenticateMsg").ToString, "Required data not entered", MessageBoxButtons.OK)
                        InvokeMethodByName(oControl, "Focus")
                        Return False
                    End If
                End If
                Application.DoEvents()
            Next
            oControl = Nothing

            'second try if duplication check exists
            If CLVar.dbHandleState = True Then
                oControl = New Control
                For Each oControl In _frm.Controls

                    Dim myUniqueStatus As Boolean = False
                    Try
                        myUniqueStatus = CBool(Me.GetObjectProp(oControl, "ValueIsUnique"))
                    Catch ex As Exception
                        myUniqueStatus = False
                    End Try

                    If myUniqueStatus = True Then
                        If Not Trim(GetObjectProp(oControl, "BaseSQL4Unique").ToString) = "" Then
                            _CommandText = Trim(GetObjectProp(oControl, "SyntaxSQL").ToString)
                            If HasRows(_CommandText) = True Then
                                MessageBox.Show(GetObjectProp(oControl, "ValueErrorMsg").ToString, "Duplicated Data", MessageBoxButtons.OK)
                                Return False
                            End If
                        End If
                    End If
                    Application.DoEvents()

                Next
            End If
            Return True
        Catch ex As Exception
            ErrorMessage = ex.Message
        End Try

    End Function
    Public Sub ClearControls(ByVal _frm As Control)


        If _frm Is Nothing Then Exit Sub
        Try

            Dim oControl As Control
            For Each oControl In _frm.Controls

                Dim myBoleanParser As Boolean = False
                Boolean.TryParse(GetObjectProp(oControl, "NoClearStatus"), myBoleanParser)
                If oControl.Tag <> "" And myBoleanParser = False Then

                    If TypeOf oControl Is PictureBox Then
                        Call Me.SetObjectProp(oControl, "BackColor", Color.Beige)
                        Dim nullImage As Image = Nothing
                        Call Me.SetObjectProp(oControl, "Image", nullImage)
                    End If
                    CLVar.dbHandleState = True
                    CLVar.dbpicture = True
                    If TypeOf oControl Is DateTimePicker Then

                        Dim myDate As DateTimePicker = CType(oControl, DateTimePicker)
                        Dim myClearStatus As Boolean = False
                        Boolean.TryParse(GetObjectProp(oControl, "OnClearInitialize"), myClearStatus)
                        If myDate.Format = DateTimePickerFormat.Time Then
                            If myClearStatus = True Then
                                myDate.Value = Now.ToLocalTime 'get the machine local time
                            End If
                        Else
                            If myClearStatus = True Then
                                myDate.Value = Date.Now()
                            End If
                        End If

                    ElseIf TypeOf oControl Is RadioButton Then
                        Dim myRadioGroup As RadioButton = CType(oControl, RadioButton)
                        myRadioGroup.Checked = False

                    ElseIf TypeOf oControl Is CheckBox Then
                        Dim myCheckbox As CheckBox = CType(oControl, CheckBox)
                        myCheckbox.Checked = False

                    Else
                        oControl.Text = ""

                    End If
                End If
                If oControl.HasChildren Then
                    _frm = oControl
                    ClearControls(_frm)
                End If
            Next

        Catch ex As Exception
            ErrorMessage = ex.Message
        End Try
    End Sub
    Public Sub SetObjectProp(ByVal obj As Control, ByVal SetProperty As String, ByVal SetValues As String, Optional ByVal FindType As FindTypeOption = FindTypeOption.TextOption)
        ' sets object property according to needed option
        Try

            Dim objType As Type = obj.GetType
            Dim pi As PropertyInfo
            For Each pi In objType.GetProperties
                If FindType = FindTypeOption.BinaryOption Then
                    If pi.Name = SetProperty Then
                        pi.SetValue(obj, SetValues, Nothing)
                        Exit Sub
                    End If
                Else
                    If pi.Name.Trim.ToUpper = SetProperty.Trim.ToUpper Then
                        pi.SetValue(obj, SetValues, Nothing)
                        Exit Sub
                    End If
                End If
            Next

        Catch ex As Exception
            ErrorMessage = ex.Message
        End Try
    End Sub
    Public Sub SetObjectProp(ByVal obj As Control, ByVal SetProperty As String, ByVal SetValues As System.Drawing.Color, Optional ByVal FindType As FindTypeOption = FindTypeOption.TextOption)
        ' sets object property according to needed option
        Try

            Dim objType As Type = obj.GetType
            Dim pi As PropertyInfo
            For Each pi In objType.GetProperties
                If FindType = FindTypeOption.BinaryOption Then
                    If pi.Name = SetProperty Then
                        pi.SetValue(obj, SetValues, Nothing)
                        Exit Sub
                    End If
                Else
                    If pi.Name.Trim.ToUpper = SetProperty.Trim.ToUpper Then
                        pi.SetValue(obj, SetValues, Nothing)
                        Exit Sub
                    End If
                End If
            Next

        Catch ex As Exception
            ErrorMessage = ex.Message
        End Try
    End Sub
    Public Sub SetObjectProp(ByVal obj As Control, ByVal SetProperty As String, ByVal SetValues As Image, Optional ByVal FindType As FindTypeOption = FindTypeOption.TextOption)
        ' sets object property according to needed option
        Try

            Dim objType As Type = obj.GetType
            Dim pi As PropertyInfo
            For Each pi In objType.GetProperties
                If FindType = FindTypeOption.BinaryOption Then
                    If pi.Name = SetProperty Then
                        pi.SetValue(obj, SetValues, Nothing)
                        Exit Sub
                    End If
                Else
                    If pi.Name.Trim.ToUpper = SetProperty.Trim.ToUpper Then
                        pi.SetValue(obj, SetValues, Nothing)
                        Exit Sub
                    End If
                End If
            Next

        Catch ex As Exception
            ErrorMessage = ex.Message
        End Try
    End Sub

    Public Sub SetObjectProp(ByVal obj As Control, ByVal SetProperty As String, ByVal SetValues As Boolean, Optional ByVal FindType As FindTypeOption = FindTypeOption.TextOption)
        ' sets object property according to needed option
        Try

            Dim objType As Type = obj.GetType
            Dim pi As PropertyInfo
            For Each pi In objType.GetProperties
                If FindType = FindTypeOption.BinaryOption Then
                    If pi.Name = SetProperty Then
                        pi.SetValue(obj, SetValues, Nothing)
                        Exit Sub
                    End If
                Else
                    If pi.Name.Trim.ToUpper = SetProperty.Trim.ToUpper Then
                        pi.SetValue(obj, SetValues, Nothing)
                        Exit Sub
                    End If
                End If
            Next

        Catch ex As Exception
            ErrorMessage = ex.Message
        End Try
    End Sub

    Public Function GetObjectProp(ByVal obj As Control, ByVal GetProperty As String, Optional ByVal FindType As FindTypeOption = FindTypeOption.TextOption) As Object
        ' Gets object property according to needed option

        Try

            Dim objType As Type = obj.GetType
            Dim pi As PropertyInfo
            For Each pi In objType.GetProperties
                If FindType = FindTypeOption.BinaryOption Then
                    If pi.Name = GetProperty Then
                        Return pi.GetValue(obj, Nothing)
                    End If
                Else
                    If pi.Name.Trim.ToUpper = GetProperty.Trim.ToUpper Then
                        Return pi.GetValue(obj, Nothing)
                    End If
                End If
            Next

        Catch ex As Exception
            ErrorMessage = ex.Message
        End Try
        Return ""
    End Function

    Public Function FindObjectProp(ByVal obj As Control, ByVal FindProperty As String, Optional ByVal FindType As FindTypeOption = FindTypeOption.TextOption) As Boolean
        ' checks whether the object has the property according to needed option
        Try

            Dim objType As Type = obj.GetType
            Dim pi As PropertyInfo
            For Each pi In objType.GetProperties
                If FindType = FindTypeOption.BinaryOption Then
                    If pi.Name = FindProperty Then
                        Return True
                    End If
                Else
                    If pi.Name.Trim.ToUpper = FindProperty.Trim.ToUpper Then
                        Return True
                    End If
                End If
            Next

        Catch ex As Exception
            ErrorMessage = ex.Message
        End Try
        Return False
    End Function

    Public Function FindMethodByName(ByVal Ctrl As Control, ByVal FindText As String, Optional ByVal FindType As FindTypeOption = FindTypeOption.TextOption) As Boolean
        Try
            Dim [cType] As Type = Ctrl.GetType
            Dim CMethod As System.Reflection.MethodInfo
            For Each CMethod In [cType].GetMethods
                If CMethod.IsPublic Then
                    If FindType = FindTypeOption.TextOption Then
                        If FindText.ToUpper.Trim = CMethod.Name.ToUpper.Trim Then
                            Return True
                        End If
                    Else
                        If FindText = CMethod.Name Then
                            Return True
                        End If
                    End If
                End If
            Next
        Catch ex As Exception
            ErrorMessage = ex.Message
        End Try
        Return False
    End Function
    Public Sub InvokeMethodByName(ByVal Ctrl As Control, ByVal MethodName As String, Optional ByVal FindType As FindTypeOption = FindTypeOption.TextOption)
        Try
            Dim [cType] As Type = Ctrl.GetType
            Dim CMethod As System.Reflection.MethodInfo
            For Each CMethod In [cType].GetMethods
                If CMethod.IsPublic Then
                    If FindType = FindTypeOption.TextOption Then
                        If MethodName.ToUpper.Trim = CMethod.Name.ToUpper.Trim Then
                            CMethod.Invoke(Ctrl, Nothing)
                            Exit Sub
                        End If
                    Else
                        If MethodName = CMethod.Name Then
                            CMethod.Invoke(Ctrl, Nothing)
                            Exit Sub
                        End If
                    End If
                End If
            Next
        Catch ex As Exception
            ErrorMessage = ex.Message
        End Try

    End Sub
    Public Sub LoadForms(ByVal frm1 As Form, Optional ByVal frm2 As Form = Nothing)

        Try
            If frm1.Visible = True Then
                frm1.Activate()
            Else
                If Not frm2 Is Nothing Then
                    frm1.Show(frm2)
                Else
                    frm1.Show()
                End If
            End If

        Catch ex As Exception

        End Try

    End Sub
    Public Function CheckIsRegistered() As Boolean
        Dim _CheckRegister As String = CLVar.ConnectionPathWeb & "checkregister.php?GodRules=GodGoverns&ActionType=Is54 vs 15-17&UniqueCode=" & CLVar.UniqueCode & "&password=" & CLVar.WebPassword & "&username=" & CLVar.WebUserName
        Dim _Response As String = NorvinixWebClient.StringFromURL(_CheckRegister)
        Dim _ResultSplit() As String = Split(_Response, "++++")
        If _ResultSplit.Length > 1 Then
            If _ResultSplit(1) = "success" Then
                Return True
            End If
        End If

        Return False
    End Function
End Class
