<System.Drawing.ToolboxBitmap(GetType(NorvinixButton), "ButtonIcon.bmp")> _
Public Class NorvinixButton
    Inherits System.Windows.Forms.Button
#Region "Data Controls And Variable Definitions"

    Dim WithEvents _CheckBox4Clear As New System.Windows.Forms.CheckBox
    Dim WithEvents _CheckBox4Reload As New System.Windows.Forms.CheckBox

    Enum DataBaseTypes
        ODBC_Tool
        SQLServer_Tool
        Oracle_Tool
        Access_Tool
        MySQl_Tool
    End Enum

    Enum ActionButton
        SaveType
        ClearType
        OrdinaryType
        CloseForm
        DeleteRecord
        RefreshGridView
        ShowForm
    End Enum
    Enum ButtondbActionType
        NormaldbAction
        TransactiondbAction
    End Enum
    Enum GroupButtonAlign
        None
        Set2Action
    End Enum
    Enum OrdinaryPrivilageAssignment
        NonePrivilage
        UpdatePrivilage
        SavePrivilage
        DeletePrivilage
        ReportPrivilage
    End Enum
    Enum SetCustomImageOption
        ButtonUsingBAckground
        NoImageButton
        SaveImageButton
        NewImageButton
        PrintImageButton
        CloseImageButton
        SearchImageButton
        EditImageButton
        DeleteImageButton
        OrdinaryBackGround
    End Enum

    Dim _CommandText As String = ""
    Dim _CanGenerate As Boolean = False
    Dim _frm As New System.Windows.Forms.Control
    Dim _GenSQLUsingTable As String = ""
    Dim _WhereClause4Update As String = ""
    Dim _InsertValuesOrSet As Boolean = False
    Dim _InsertOrUpdate As Boolean = True
    Dim _ConfirmDataEntry As Boolean = False
    Dim _ButtonType As ActionButton = ActionButton.OrdinaryType
    Dim _HoverImage As Image
    Dim _LeaveImage As Image
    Dim _ClearAfterSaving As Boolean = True
    Dim _ShowGridFillStatus As Boolean = False
    Dim _TableName As String = ""
    Dim _UserWhereClauseFromGrid4Delete As Boolean
    Dim _Method2InvokeOnInsert As String = "Perform_Generate"
    Dim _Method2InvokeOnUpdate As String = ""
    Dim _Method2InvokeAfterInsert As String = "Print_Report"
    Dim _Method2InvokeAfterUpdate As String = ""
    Dim _Method2InvokeAfterDelete As String = ""
    Dim _Method2InvokeOnDelete As String = ""
    Dim _frmContainingFunction As Form
    Dim _SQL4DataManipulation As String
    Dim _ButtonAlignment As GroupButtonAlign
    Dim _ButtondbAction As ButtondbActionType = ButtondbActionType.NormaldbAction
    Dim _HistoryBook As String = ""
    Dim _HoverMessage As String = ""
    Dim _HoverMessageLeave As String = ""
    Dim _HoverControl As System.Windows.Forms.Control = Nothing
    Dim _AssignOrdinaryPrivilage As OrdinaryPrivilageAssignment
    Dim _SetCustomImage As SetCustomImageOption = SetCustomImageOption.OrdinaryBackGround
    'Constant value when button class is used.
    Dim _ControlCaption As String = "&Save Record"
    Dim _UpdateCaption As String = "&Update Record"
    Dim _ToolTipText As String = ""
    Dim ToolTip As New ToolTip
    Dim _ToolTipBallon As Boolean = True
    Dim _SetButton2Standard As Boolean = True
    Dim _DeleteSQL As String = ""
    Dim _DeleteSQLClauseControl As System.Windows.Forms.Control
    Dim _ProcessStatus As String = ""
    Dim _CControl As New System.Windows.Forms.Control
    Dim _ReLoadData As Boolean = True
    Dim _GrdView As System.Windows.Forms.DataGridView
    Const Check As Boolean = True
#End Region


    Public Sub New()
        ' Prepare Tool Tip
        ToolTip.SetToolTip(Me, _ToolTipText)
        ToolTip.IsBalloon = _ToolTipBallon
        InitializeComponent()
        Me.Font = New Font("Tahoma", 9)
    End Sub

    Private Sub NorvinixButton_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ToolTip.Dispose()
    End Sub

    Public Property SetButton2Standard() As Boolean
        Get
            Return _SetButton2Standard
        End Get
        Set(ByVal value As Boolean)
            _SetButton2Standard = value
        End Set
    End Property

    <ComponentModel.Category("Norvinix"), ComponentModel.Description("Determines Custom Button Image"), ComponentModel.DefaultValue(SetCustomImageOption.OrdinaryBackGround)> _
    Public Property SetCustomImage() As SetCustomImageOption
        Get
            Return _SetCustomImage
        End Get
        Set(ByVal value As SetCustomImageOption)
            If _SetButton2Standard Then
                Me.FlatStyle = FlatStyle.Standard
            End If
            _SetCustomImage = value

            'Assign button image property
            If _ButtonType = ActionButton.ShowForm Then
                Exit Property
            ElseIf value = SetCustomImageOption.ButtonUsingBAckground Then
                Exit Property
            ElseIf value = SetCustomImageOption.NoImageButton Then
                Me.BackgroundImage = Nothing
            ElseIf value = SetCustomImageOption.CloseImageButton Then
                Me.BackgroundImage = My.Resources.close
                _HoverMessage = "Hit To Close The Window"
                HoverMessage = "Hit To Close The Window"
                SetButtonPop()
            ElseIf value = SetCustomImageOption.EditImageButton Then
                Me.BackgroundImage = My.Resources.edit
                SetButtonPop()
            ElseIf value = SetCustomImageOption.SaveImageButton Then
                Me.BackgroundImage = My.Resources.Save
                _HoverMessage = "Hit To Save/Update Record"
                HoverMessage = "Hit To Save/Update Record"
                SetButtonPop()
            ElseIf value = SetCustomImageOption.SearchImageButton Then
                Me.BackgroundImage = My.Resources.Search
                _HoverMessage = "Hit To Find Record"
                HoverMessage = "Hit To Find Record"
                SetButtonPop()
            ElseIf value = SetCustomImageOption.PrintImageButton Then
                Me.BackgroundImage = My.Resources.Print
                _HoverMessage = "Hit To Preview Report Before Printing"
                HoverMessage = "Hit To Preview Report Before Printing"
                SetButtonPop()
            ElseIf value = SetCustomImageOption.NewImageButton Then
                Me.BackgroundImage = My.Resources.resetnew
                _HoverMessage = "Hit To Reset The Form"
                HoverMessage = "Hit To Reset The Form"
                SetButtonPop()
            ElseIf value = SetCustomImageOption.DeleteImageButton Then
                Me.BackgroundImage = My.Resources.delete
                _HoverMessage = "Hit To Delete Record"
                HoverMessage = "Hit To Delete Record"
                SetButtonPop()
            ElseIf value = SetCustomImageOption.OrdinaryBackGround Then
                Me.BackgroundImage = My.Resources.Boarder
                SetButtonPop()
            End If
        End Set
    End Property
    'Edit the necessary attributes
    Private Sub SetButtonPop()
        Me.ForeColor = Color.White
        Me.Font = New Font("Tahoma", 9, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.BackgroundImageLayout = ImageLayout.Stretch
    End Sub

    <ComponentModel.Category("Norvinix"), ComponentModel.Description("Specifies when an ordinary control is used as Save,Update or Delete"), ComponentModel.DefaultValue(OrdinaryPrivilageAssignment.NonePrivilage)> _
    Public Property AssignOrdinaryPrivilage() As OrdinaryPrivilageAssignment
        Get
            Return _AssignOrdinaryPrivilage
        End Get
        Set(ByVal value As OrdinaryPrivilageAssignment)
            _AssignOrdinaryPrivilage = value
            If _ButtonType = ActionButton.OrdinaryType Then
                If value = OrdinaryPrivilageAssignment.DeletePrivilage Then
                    Me.Enabled = CLVar.DeleteRight
                End If
                If value = OrdinaryPrivilageAssignment.UpdatePrivilage Then
                    Me.Enabled = CLVar.ModifyRight
                End If
                If value = OrdinaryPrivilageAssignment.SavePrivilage Then
                    Me.Enabled = CLVar.SaveRight
                End If
                If value = OrdinaryPrivilageAssignment.ReportPrivilage Then
                    Me.Enabled = CLVar.ReportRight
                End If
            End If
        End Set
    End Property

    <ComponentModel.Category("Norvinix"), ComponentModel.Description("Gives additional value for creating specific audit trial"), ComponentModel.DefaultValue("")> _
    Public Property HistoryBook() As String
        Get
            Return _HistoryBook
        End Get
        Set(ByVal value As String)
            _HistoryBook = value
        End Set
    End Property

    <ComponentModel.Category("Norvinix"), ComponentModel.Description("Determine the type of database transaction to be used"), ComponentModel.DefaultValue(ButtondbActionType.NormaldbAction)> _
       Public Property ButtondbAction() As ButtondbActionType
        Get
            Return _ButtondbAction
        End Get
        Set(ByVal value As ButtondbActionType)
            _ButtondbAction = value
        End Set
    End Property

    <ComponentModel.Category("Norvinix"), ComponentModel.Description("When using Images and Text, this helps to align them properly"), ComponentModel.DefaultValue(GroupButtonAlign.None)> _
 Public Property ButtonAlignment() As GroupButtonAlign
        Get
            Return _ButtonAlignment
        End Get
        Set(ByVal value As GroupButtonAlign)
            _ButtonAlignment = value
            If value = GroupButtonAlign.None Then
                Me.TextAlign = ContentAlignment.MiddleCenter
                Me.ImageAlign = ContentAlignment.MiddleCenter
            Else
                Me.TextAlign = ContentAlignment.MiddleRight
                Me.ImageAlign = ContentAlignment.MiddleLeft
            End If
        End Set
    End Property

    <ComponentModel.Category("Norvinix"), ComponentModel.Description("Alternative form that houses the functions to call on the event Save,Update or Delete"), ComponentModel.DefaultValue(CObj(Nothing))> _
    Public Property frmContainingFunction() As Form
        Get
            Return _frmContainingFunction
        End Get
        Set(ByVal value As Form)
            _frmContainingFunction = value
        End Set
    End Property

    <ComponentModel.Category("Norvinix"), ComponentModel.Description("It stores SQL Generated from this interface for use"), ComponentModel.DefaultValue("")> _
    Public Property SQL4DataManipulation() As String
        Get
            Return _SQL4DataManipulation
        End Get
        Set(ByVal value As String)
            _SQL4DataManipulation = value
        End Set
    End Property

    <ComponentModel.Category("Norvinix"), ComponentModel.Description("Method name to be called in a form after button deletes record"), ComponentModel.DefaultValue("")> _
    Public Property Method2InvokeOnDelete() As String
        Get
            Return _Method2InvokeOnDelete
        End Get
        Set(ByVal value As String)
            _Method2InvokeOnDelete = value
        End Set
    End Property

    <ComponentModel.Category("Norvinix"), ComponentModel.Description("Method name to be called in a form after button deletes record"), ComponentModel.DefaultValue("")> _
      Public Property Method2InvokeAfterDelete() As String
        Get
            Return _Method2InvokeAfterDelete
        End Get
        Set(ByVal value As String)
            _Method2InvokeAfterDelete = value
        End Set
    End Property

    <ComponentModel.Category("Norvinix"), ComponentModel.Description("Method name to be called in a form after button inserts record"), ComponentModel.DefaultValue("Print_Report")> _
   Public Property Method2InvokeAfterInsert() As String
        Get
            Return _Method2InvokeAfterInsert
        End Get
        Set(ByVal value As String)
            _Method2InvokeAfterInsert = value
        End Set
    End Property

    <ComponentModel.Category("Norvinix"), ComponentModel.Description("Method name to be called in a form after button Updates record"), ComponentModel.DefaultValue("")> _
 Public Property Method2InvokeAfterUpdate() As String
        Get
            Return _Method2InvokeAfterUpdate
        End Get
        Set(ByVal value As String)
            _Method2InvokeAfterUpdate = value
        End Set
    End Property

    <ComponentModel.Category("Norvinix"), ComponentModel.Description("Method name to be called in a form before button inserts record"), ComponentModel.DefaultValue("Perform_Generate")> _
    Public Property Method2InvokeOnInsert() As String
        Get
            Return _Method2InvokeOnInsert
        End Get
        Set(ByVal value As String)
            _Method2InvokeOnInsert = value
        End Set
    End Property

    <ComponentModel.Category("Norvinix"), ComponentModel.Description("Method name to be called in a form before button Updates record"), ComponentModel.DefaultValue("")> _
Public Property Method2InvokeOnUpdate() As String
        Get
            Return _Method2InvokeOnUpdate
        End Get
        Set(ByVal value As String)
            _Method2InvokeOnUpdate = value
        End Set
    End Property

    <ComponentModel.Category("Norvinix"), ComponentModel.Description("Tool Tip Value"), ComponentModel.DefaultValue(True)> _
    Public Property ToolTipBallon() As Boolean
        Get
            Return _ToolTipBallon
        End Get
        Set(ByVal value As Boolean)
            _ToolTipBallon = value
            ToolTip.IsBalloon = value
        End Set
    End Property

    <ComponentModel.Category("Norvinix"), ComponentModel.Description("Tool Tip Text"), ComponentModel.DefaultValue("")> _
   Public Property ToolTipValue() As String
        Get
            Return _ToolTipText
        End Get
        Set(ByVal value As String)
            _ToolTipText = value
            ToolTip.SetToolTip(Me, value)
        End Set
    End Property

    <ComponentModel.Category("Norvinix"), ComponentModel.Description("Determines whether to use the SQL generated from the grid to delete record"), ComponentModel.DefaultValue(False)> _
    Public Property UserWhereClauseFromGrid4Delete() As Boolean
        Get
            Return _UserWhereClauseFromGrid4Delete
        End Get
        Set(ByVal value As Boolean)
            _UserWhereClauseFromGrid4Delete = value
        End Set
    End Property

    <ComponentModel.Category("Norvinix"), ComponentModel.Description("Determines whether to replace 1 as Yes, 0 as No while populating the grid"), ComponentModel.DefaultValue(CLVar.FillGridTypeOption.Normal)> _
     Public Property FillGridType() As CLVar.FillGridTypeOption
        Get
            Return CLVar._FillGridType
        End Get
        Set(ByVal value As CLVar.FillGridTypeOption)
            CLVar._FillGridType = value
        End Set
    End Property

    <ComponentModel.Category("Norvinix"), ComponentModel.Description("Allows display of progress information as data are populated into the grid"), ComponentModel.DefaultValue(False)> _
  Public Property ShowGridFillStatus() As Boolean
        Get
            Return _ShowGridFillStatus
        End Get
        Set(ByVal value As Boolean)
            _ShowGridFillStatus = value
        End Set
    End Property

    <ComponentModel.Category("Norvinix"), ComponentModel.Description("Checkbox that will determine whether the form would be reloaded after saving or updating")> _
    Public Property CheckBox4Reload() As System.Windows.Forms.CheckBox
        Get
            Return _CheckBox4Reload
        End Get
        Set(ByVal value As System.Windows.Forms.CheckBox)
            _CheckBox4Reload = value
        End Set
    End Property

    <ComponentModel.Category("Norvinix"), ComponentModel.Description("Checkbox that will determine whether the form would be cleared after saving or updating")> _
   Public Property CheckBox4Clear() As System.Windows.Forms.CheckBox
        Get
            Return _CheckBox4Clear
        End Get
        Set(ByVal value As System.Windows.Forms.CheckBox)
            _CheckBox4Clear = value
        End Set
    End Property

    <ComponentModel.Category("Norvinix"), ComponentModel.Description("Control that will help generate where clause for record delete command")> _
   Public Property DeleteSQLClauseControl() As System.Windows.Forms.Control
        Get
            Return _DeleteSQLClauseControl
        End Get
        Set(ByVal value As System.Windows.Forms.Control)
            _DeleteSQLClauseControl = value
        End Set
    End Property

    <ComponentModel.Category("Norvinix"), ComponentModel.Description("SQL Statement that can delete record")> _
  Public Property DeleteSQL() As String
        Get
            Return _DeleteSQL
        End Get
        Set(ByVal value As String)
            _DeleteSQL = value
        End Set
    End Property

    <ComponentModel.Category("Norvinix"), ComponentModel.Description("Update caption of the Control")> _
 Public Property UpdateCaption() As String
        Get
            Return _UpdateCaption
        End Get
        Set(ByVal value As String)
            _UpdateCaption = value
        End Set
    End Property

    <ComponentModel.Category("Norvinix"), ComponentModel.Description("Valued needed to be changed each time update changes are activated")> _
Public Property ControlCaption() As String
        Get
            Return _ControlCaption
        End Get
        Set(ByVal value As String)
            _ControlCaption = value
        End Set
    End Property

    <ComponentModel.Category("Norvinix"), ComponentModel.Description("Check Whether to clear the form after saving"), ComponentModel.DefaultValue(True)> _
    Public Property ClearAfterSaving() As Boolean
        Get
            Return _ClearAfterSaving
        End Get
        Set(ByVal value As Boolean)
            _ClearAfterSaving = value
        End Set
    End Property

    <ComponentModel.Category("Norvinix"), ComponentModel.Description("Select Leave Image"), ComponentModel.DefaultValue(CObj(Nothing))> _
Public Property LeaveImage() As Image
        Get
            Return _LeaveImage
        End Get
        Set(ByVal value As Image)
            _LeaveImage = value
        End Set
    End Property

    <ComponentModel.Category("Norvinix"), ComponentModel.Description("Select Hover Image"), ComponentModel.DefaultValue(CObj(Nothing))> _
      Public Property HoverImage() As Image
        Get
            Return _HoverImage
        End Get
        Set(ByVal value As Image)
            _HoverImage = value
        End Set
    End Property

    <ComponentModel.Category("Norvinix"), ComponentModel.Description("Select Button Type in use"), ComponentModel.DefaultValue(ActionButton.OrdinaryType)> _
    Public Property ButtonType() As ActionButton
        Get
            Return _ButtonType
        End Get
        Set(ByVal value As ActionButton)
            _ButtonType = value
            Me.FlatStyle = FlatStyle.Standard
            Me.Image = Nothing
            If value = ActionButton.ClearType Then
                Me.Text = "&New"
                Me.Font = New Font(Me.Font, FontStyle.Regular)
            ElseIf value = ActionButton.CloseForm Then
                Me.Text = "C&lose"
                Me.Font = New Font(Me.Font, FontStyle.Regular)
            ElseIf value = ActionButton.SaveType Then
                Me.Text = "&Save Record"
                Me.Font = New Font(Me.Font, FontStyle.Bold)
            ElseIf value = ActionButton.DeleteRecord Then
                Me.Text = "&Delete Record"
                Me.Font = New Font(Me.Font, FontStyle.Bold)
            ElseIf value = ActionButton.RefreshGridView Then
                Me.Font = New Font(Me.Font, FontStyle.Regular)
                Me.Text = "&Refresh Record"
            ElseIf value = ActionButton.ShowForm Then
                Me.BackColor = System.Drawing.Color.DarkGray
                Me.BackgroundImage = PrtSetting.cmdCaptionFont.BackgroundImage
                Me.BackgroundImageLayout = ImageLayout.Center
                Me.ImageAlign = ContentAlignment.MiddleCenter
                Me.Size = New System.Drawing.Size(20, 21)
                Me.Text = ""
                Me.FlatStyle = FlatStyle.Flat
            End If
        End Set
    End Property
    <ComponentModel.Category("Norvinix"), ComponentModel.Description("Describes the status of program processes"), ComponentModel.DefaultValue("")> _
    Public Property ProcessStatus() As String
        Get
            Return _ProcessStatus
        End Get
        Set(ByVal value As String)
            _ProcessStatus = value
            If value.Trim <> "" Then
                'Write Error Message
                CLVar.GrabError(value, Me.Name)
            End If
        End Set
    End Property


    <ComponentModel.Category("Norvinix"), ComponentModel.Description("Command Text needed to be executed by the SQL"), ComponentModel.DefaultValue("")> _
    Public Property CommandText() As String
        Get
            Return _CommandText
        End Get
        Set(ByVal value As String)
            _CommandText = value
        End Set
    End Property

    <ComponentModel.Category("Norvinix"), ComponentModel.Description("Dont generate with forms, use the one pasted here"), ComponentModel.DefaultValue(False)> _
    Public Property CanGenerate() As Boolean
        Get
            Return _CanGenerate
        End Get
        Set(ByVal value As Boolean)
            _CanGenerate = value
        End Set
    End Property

    <ComponentModel.Category("Norvinix"), ComponentModel.Description("Form for SQL generation on Command Text"), ComponentModel.DefaultValue(CObj(Nothing))> _
    Public Property frm() As Control
        Get
            Return _frm
        End Get
        Set(ByVal value As Control)
            _frm = value
        End Set
    End Property
    <ComponentModel.Category("Norvinix"), ComponentModel.Description("Do you want to Check before inserting data?"), ComponentModel.DefaultValue(False)> _
    Public Property TestB4InsertSQL() As Boolean
        Get
            Return _ConfirmDataEntry
        End Get
        Set(ByVal value As Boolean)
            _ConfirmDataEntry = value
        End Set
    End Property
    <ComponentModel.Category("Norvinix"), ComponentModel.Description("Table name used to formulate SQL statement"), ComponentModel.DefaultValue("")> _
    Public Property TableName() As String
        Get
            Return _TableName
        End Get
        Set(ByVal value As String)
            _TableName = value
        End Set
    End Property
    <ComponentModel.Category("Norvinix"), ComponentModel.Description("If you want to match the values of tag control over a particular table fields, use commas to seperate various fields and pass it here"), ComponentModel.DefaultValue("")> _
   Public Property GenSQLUsingTable() As String
        Get
            Return _GenSQLUsingTable
        End Get
        Set(ByVal value As String)
            _GenSQLUsingTable = value
        End Set
    End Property

    <ComponentModel.Category("Norvinix"), ComponentModel.Description("SQL Statement that would be needed to effect update in database"), ComponentModel.DefaultValue("")> _
    Public Property WhereClause4Update() As String
        Get
            Return _WhereClause4Update
        End Get
        Set(ByVal value As String)
            _WhereClause4Update = value
        End Set
    End Property


    <ComponentModel.Category("Norvinix"), ComponentModel.Description("Determines the SQL action to be initiated whether Insert or Update"), ComponentModel.DefaultValue(True)> _
    Public Property InsertOrUpdate() As Boolean
        Get
            Return _InsertOrUpdate
        End Get
        Set(ByVal value As Boolean)
            _InsertOrUpdate = value
        End Set
    End Property

    <ComponentModel.Category("Norvinix"), ComponentModel.Description("The GridView that would be populated each time there is update in the database"), ComponentModel.DefaultValue(CObj(Nothing))> _
    Public Property GrdView() As System.Windows.Forms.DataGridView
        Get
            Return _GrdView
        End Get
        Set(ByVal value As System.Windows.Forms.DataGridView)
            _GrdView = value
        End Set
    End Property

    <ComponentModel.Category("Norvinix"), ComponentModel.Description("Activates handle that would make it able to populate database each time their is changes"), ComponentModel.DefaultValue(True)> _
    Public Property ReLoadData() As Boolean
        Get
            Return _ReLoadData
        End Get
        Set(ByVal value As Boolean)
            _ReLoadData = value
        End Set
    End Property
    <ComponentModel.Category("Norvinix"), ComponentModel.Description("Auto number the grid"), ComponentModel.DefaultValue(False)> _
    Public Property AutoNumberGrid() As Boolean
        Get
            Return CLVar._AutoNumberGrid
        End Get
        Set(ByVal value As Boolean)
            CLVar._AutoNumberGrid = value
        End Set
    End Property

    <ComponentModel.Category("Norvinix"), ComponentModel.Description("Control to Change when clearing the form"), ComponentModel.DefaultValue(CObj(Nothing))> _
    Public Property CcControl() As Control
        Get
            Return _CControl
        End Get
        Set(ByVal value As Control)
            _CControl = value
        End Set
    End Property

    Private Sub GoDelete()
        Try
            Dim GridSQL As String
            CLVar.OnInsertClose = False
            If CLVar.DeleteRight = False Then
                MessageBox.Show("You don't have DELETE priviledge", "Access Denied", MessageBoxButtons.OK)
                Exit Sub
            End If
            CLVar.SQLDataManipulation = ""
            'Invoke Method To be Invoked Before Delete
            If _Method2InvokeOnDelete <> "" Then
                If _frmContainingFunction IsNot Nothing Then
                    CLVar.GenTool.InvokeMethodByName(_frmContainingFunction, _Method2InvokeOnDelete, NorvinixFunctions.FindTypeOption.TextOption)
                Else
                    CLVar.GenTool.InvokeMethodByName(frm, _Method2InvokeOnDelete, NorvinixFunctions.FindTypeOption.TextOption)
                End If
            End If
            If _DeleteSQL = "" Then
                _DeleteSQL = "Delete from " & _TableName
            End If
            If _DeleteSQLClauseControl Is Nothing Then
                Exit Sub
            End If
            If CLVar.OnInsertClose = True Then
                'Get Out Of Sub
                Exit Sub
            End If
            'If Value of SQLWhere field
            If _DeleteSQLClauseControl.Tag = "" And _UserWhereClauseFromGrid4Delete = False And _DeleteSQLClauseControl.Text = "" Or CLVar.dbHandleState Then
                MessageBox.Show("Parameters that will enable the system to delete this record has not been initiated. Please double click the grid.")
                Exit Sub
            End If
            'Ask If DELETE
            If MessageBox.Show("Are you sure you want to delete current record", "Choose Yes or No", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
            GridSQL = ""
            Dim ANO As String = " AND "
            If Not _UserWhereClauseFromGrid4Delete And Not _DeleteSQLClauseControl Is Nothing Then
                If Val(_DeleteSQLClauseControl.AccessibleName) = 0 Then
                    GridSQL = _DeleteSQLClauseControl.Tag & "='" & _DeleteSQLClauseControl.Text.Replace("'", "''") & "'"
                Else
                    GridSQL = _DeleteSQLClauseControl.Tag & "=" & Val(_DeleteSQLClauseControl.Text) & ""
                End If
            ElseIf Not _GrdView Is Nothing Then
                Dim GrdV As NorvinixGridView
                Try
                    GrdV = Me._GrdView
                    'Try and pick WhereClause from the button update clause
                    If Trim(GrdV.SQLBase7Where) = "" Then
                        GridSQL = CLVar.FillGrdWhereSQL
                    Else
                        GridSQL = GrdV.SQLBase7Where
                    End If
                Catch ex As Exception
                    'Use a constant Variable Decleared From CLVar
                    GridSQL = CLVar.FillGrdWhereSQL
                End Try
            Else
                'Use a constant Variable Decleared From CLVar
                GridSQL = CLVar.FillGrdWhereSQL
            End If

            CLVar.GenTool.CommandText = _DeleteSQL & " " & GridSQL
            'Make Command text public so it can be read
            'by auditry trail for record keeping
            CLVar.SQLDataManipulation = _DeleteSQL & " " & GridSQL
            If _ButtondbAction = ButtondbActionType.NormaldbAction Then

                If CLVar.GenTool.ExecuteSQL = True Then
                    CLVar.GenTool.CreateAuditHistory("Deleted Record" & IIf(_HistoryBook = "", "", " In " & _HistoryBook))
                    MessageBox.Show("Record is deleted successfully", "Success")
                Else
                    MessageBox.Show("Record was not deleted successfully because the record you are trying to delete has other records.", "Error")
                End If
            Else
                'This Part Of The Code Would Be Handling Transaction 
                'Speciic Requested Transactions
                CLVar.GenTool.ExecuteTrans(CLVar.SQLDataManipulation, NorvinixFunctions.TransType.SQLExecution)
            End If
            If Not _CControl Is Nothing Then
                _CControl.Text = _ControlCaption
            End If
            CLVar.dbHandleState = True
            If Method2InvokeAfterDelete <> "" Then
                If _frmContainingFunction IsNot Nothing Then
                    CLVar.GenTool.InvokeMethodByName(_frmContainingFunction, _Method2InvokeAfterDelete, NorvinixFunctions.FindTypeOption.TextOption)
                Else
                    CLVar.GenTool.InvokeMethodByName(frm, _Method2InvokeAfterDelete, NorvinixFunctions.FindTypeOption.TextOption)
                End If
            End If
            _WhereClause4Update = ""
            CLVar.StopFromRefreshingControl = True
            If _ReLoadData = True Then ReloadDataOK()
        Catch ex As Exception
            ProcessStatus = ex.Message & " SQL::: " & CLVar.GenTool.CommandText.Replace("\'", "").Replace("'", "")
            MessageBox.Show("System cannot delete the record", "Error")
        Finally
        End Try
    End Sub


    Private Sub ReloadDataOK()
        CLVar.dbHandleState = True
        WhereClause4Update = ""
        InsertOrUpdate = True
        CLVar.FillGrdWhereSQL = ""
        PrepareEdit()
        MoreOnreload()
    End Sub

    Private Sub MoreOnreload()
        If _ReLoadData = True And Not _GrdView Is Nothing Then
            Dim PW As New PleaseWait
            CLVar.GenTool.ShowGridFillStatus = _ShowGridFillStatus
            CLVar.GenTool.CommandText = CLVar.GenTool.GetObjectProp(Me.GrdView, "CommandText", NorvinixFunctions.FindTypeOption.TextOption)
            CLVar.GenTool.SerialNoRow = CLVar._AutoNumberGrid
            CLVar.GenTool.ConnectionString = CLVar._ConnectionString
            CLVar.GenTool.frm = Me._frm
            '==============================Usage Of Fill Grid============================================
            If CLVar._FillGridType = CLVar.FillGridTypeOption.Normal Then
                CLVar.GenTool.FillGrid(Me.GrdView, PW, True)
            ElseIf CLVar._FillGridType = CLVar.FillGridTypeOption.Extended Then
                CLVar.GenTool.FillGridBool(Me.GrdView, PW, True)
            Else
                CLVar.GenTool.FillGridBind(Me.GrdView, PW, True)
            End If
        End If
    End Sub

    Sub GoSave()

        Try
            If Trim(UpdateCaption) <> "" Then
                If Me.Text = UpdateCaption Then
                    CLVar.dbHandleState = False
                Else
                    CLVar.dbHandleState = True
                End If
            End If
            If CLVar.dbHandleState = True Then
                If CLVar.SaveRight = False Then
                    MessageBox.Show("You don't have save priviledge", "Access Denied", MessageBoxButtons.OK)
                    Exit Sub
                End If
            Else
                If CLVar.ModifyRight = False Then
                    MessageBox.Show("You don't have modify priviledge", "Access Denied", MessageBoxButtons.OK)
                    Exit Sub
                End If
            End If
            CLVar.OnInsertClose = False
            CLVar.SQLDataManipulation = ""
            'Invoke Method To be Invoked Before Insert
            If CLVar.dbHandleState = True Then
                If _Method2InvokeOnInsert <> "" Then
                    If _frmContainingFunction IsNot Nothing Then
                        CLVar.GenTool.InvokeMethodByName(_frmContainingFunction, _Method2InvokeOnInsert, NorvinixFunctions.FindTypeOption.TextOption)
                    Else
                        CLVar.GenTool.InvokeMethodByName(frm, _Method2InvokeOnInsert, NorvinixFunctions.FindTypeOption.TextOption)
                    End If
                End If
            Else
                If _Method2InvokeOnUpdate <> "" Then
                    If _frmContainingFunction IsNot Nothing Then
                        CLVar.GenTool.InvokeMethodByName(_frmContainingFunction, _Method2InvokeOnUpdate, NorvinixFunctions.FindTypeOption.TextOption)
                    Else
                        CLVar.GenTool.InvokeMethodByName(frm, _Method2InvokeOnUpdate, NorvinixFunctions.FindTypeOption.TextOption)
                    End If
                End If
            End If

            If CLVar.OnInsertClose = True Then
                'Get Out Of Sub
                Exit Sub
            End If
            If CLVar.GenTool.ValidateControls(_frm) = False Then Exit Sub
            Dim GridSQL As String = ""

            If Not _UserWhereClauseFromGrid4Delete And Not _DeleteSQLClauseControl Is Nothing Then
                If Val(_DeleteSQLClauseControl.AccessibleName) = 0 Then
                    GridSQL = _DeleteSQLClauseControl.Tag & "='" & _DeleteSQLClauseControl.Text.Replace("'", "''") & "'"
                Else
                    GridSQL = _DeleteSQLClauseControl.Tag & "=" & Val(_DeleteSQLClauseControl.Text) & ""
                End If
            ElseIf Not _GrdView Is Nothing Then
                Dim GrdV As NorvinixGridView
                Try
                    GrdV = Me._GrdView
                    'Try and pick WhereClause from the button update clause
                    If Trim(GrdV.SQLBase7Where) = "" Then
                        GridSQL = CLVar.FillGrdWhereSQL
                    Else
                        GridSQL = GrdV.SQLBase7Where
                    End If
                Catch ex As Exception
                    'Use a constant Variable Decleared From CLVar
                    GridSQL = CLVar.FillGrdWhereSQL
                End Try
            Else
                'Use a constant Variable Decleared From CLVar
                GridSQL = CLVar.FillGrdWhereSQL
            End If
            WhereClause4Update = GridSQL
            InsertOrUpdate = CLVar.dbHandleState
            'This will check all connections and close it if it is open
            'It makes the application seperate each operation of database with each connection
            'This is to make sure that only one application connect on specific time
            CLVar.GenTool.MakeNext()
            If CLVar.dbHandleState = True Then
                'Insert Record
                If MessageBox.Show("Are you sure you want to save this record", "Choose either Yes or No", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then
                    Exit Sub
                End If
            Else
                'Update Record
                If MessageBox.Show("Are you sure you want to update this record", "Choose either Yes or No", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then
                    Exit Sub
                End If
            End If
            _CommandText = CLVar.GenTool.GenerateSQL(_frm, _TableName, _WhereClause4Update, CLVar.dbHandleState)
            'Make Command Text Public
            CLVar.SQLDataManipulation = _CommandText
            CLVar.GenTool.CommandText = _CommandText
            If _ButtondbAction = ButtondbActionType.NormaldbAction Then
                If CLVar.GenTool.ExecuteSQL(_CommandText) = False Then
                    MessageBox.Show("Record was not save successfully,please try again", "Please check for duplication", MessageBoxButtons.OK)
                    Exit Sub
                End If
            Else
                'This Part Of The Code Would Be Handling Transactions 
                ' Specific Requested Transactions
                CLVar.GenTool.ExecuteTrans(_CommandText, NorvinixFunctions.TransType.SQLExecution)
            End If
            If CLVar.dbHandleState = True Then
                CLVar.GenTool.CreateAuditHistory("Saved Record " & IIf(_HistoryBook = "", "", " In " & _HistoryBook))
                MsgBox("Record was created successfully", MsgBoxStyle.OkOnly, "Success")
            Else
                CLVar.GenTool.CreateAuditHistory("Updated Record " & IIf(_HistoryBook = "", "", " In " & _HistoryBook))
                MsgBox("Record was updated successfully", MsgBoxStyle.OkOnly, "Success")
            End If
            If CLVar.dbHandleState = True Then
                If Method2InvokeAfterInsert <> "" Then
                    If _frmContainingFunction IsNot Nothing Then
                        CLVar.GenTool.InvokeMethodByName(_frmContainingFunction, _Method2InvokeAfterInsert, NorvinixFunctions.FindTypeOption.TextOption)
                    Else
                        CLVar.GenTool.InvokeMethodByName(frm, _Method2InvokeAfterInsert, NorvinixFunctions.FindTypeOption.TextOption)
                    End If
                End If
            Else
                If _Method2InvokeAfterUpdate <> "" Then
                    If _frmContainingFunction IsNot Nothing Then
                        CLVar.GenTool.InvokeMethodByName(_frmContainingFunction, _Method2InvokeAfterUpdate, NorvinixFunctions.FindTypeOption.TextOption)
                    Else
                        CLVar.GenTool.InvokeMethodByName(frm, _Method2InvokeAfterUpdate, NorvinixFunctions.FindTypeOption.TextOption)
                    End If
                End If
            End If

            Dim SavedAsInsert As Boolean = CLVar.dbHandleState
            Me.Text = _ControlCaption
            PrepareEdit()
            If _ReLoadData = True Then ReloadDataOK()
            CLVar.dbHandleState = True
            If _ClearAfterSaving = True And CLVar.OnInsertClose = False Then
                CLVar.GenTool.ClearControls(_frm)
            End If
            If SavedAsInsert = True Then
                If Not _frm Is Nothing Then
                    Dim TempControl As New Windows.Forms.Control
                    For Each TempControl In _frm.Controls
                        'Refreshes Combo Data based on Insert
                        If TypeOf TempControl Is NorvinixComboBox Then
                            Dim Cb As NorvinixComboBox = TempControl
                            If Cb.RefreshAfterSave = True Then
                                CLVar.GenTool.InvokeMethodByName(Cb, "Refresh_SQL", NorvinixFunctions.FindTypeOption.TextOption)
                            End If
                        End If
                    Next
                End If
            Else
                If Not _frm Is Nothing Then
                    Dim TempControl As New Windows.Forms.Control
                    For Each TempControl In _frm.Controls
                        'Refreshes Combo Data based on Update
                        If TypeOf TempControl Is NorvinixComboBox Then
                            Dim Cb As NorvinixComboBox = TempControl
                            If Cb.RefreshAfterUpdate = True Then
                                CLVar.GenTool.InvokeMethodByName(Cb, "Refresh_SQL", NorvinixFunctions.FindTypeOption.TextOption)
                            End If
                        End If
                    Next
                End If
            End If
            _WhereClause4Update = ""
            'Stop Already Populated Data From Being Refresh
            'Hence Aiding The System To Fill Default Sort Criteria
            CLVar.StopFromRefreshingControl = True
        Catch ex As Exception
            Try
                If _ButtondbAction = ButtondbActionType.NormaldbAction Then
                    CLVar.GenTool.ExecuteTrans("ROLLBACK", NorvinixFunctions.TransType.RollbackTransaction)
                End If
            Catch ex2 As Exception
            End Try
            ProcessStatus = ex.Message & " SQL::: " & _CommandText.Replace("\'", "~~!").Replace("'", "+~+")
            MessageBox.Show("System could not process your request please try later", "Error ")
            Exit Sub
        End Try
    End Sub

    Public Sub PrepareEdit()
        If Not _GrdView Is Nothing Then
            Try
                Dim TempCt As System.Windows.Forms.TextBox = CLVar.GenTool.GetObjectProp(_GrdView, "Control2Disbable1", NorvinixFunctions.FindTypeOption.TextOption)
                If Not TempCt Is Nothing Then TempCt.ReadOnly = False
            Catch ex As Exception
            End Try
            Try
                Dim TempCt As System.Windows.Forms.TextBox = CLVar.GenTool.GetObjectProp(_GrdView, "Control2Disbable2", NorvinixFunctions.FindTypeOption.TextOption)
                If Not TempCt Is Nothing Then TempCt.ReadOnly = False
            Catch ex As Exception
            End Try
        End If
    End Sub

    Sub ClearMyForm()
        CLVar.dbHandleState = True
        CLVar.GenTool.ClearControls(_frm)
        PrepareEdit()
        If Not _CControl Is Nothing Then
            _CControl.Text = _ControlCaption
        End If
    End Sub
    Private Sub NorvinixButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Click
        If _ButtonType = ActionButton.ShowForm Then
            If _frm IsNot Nothing And TypeOf _frm Is Form Then
                Dim frm As Form = _frm
                frm.ShowDialog()
            End If
            Exit Sub
        End If
        Try
            If _ButtonType = ActionButton.ClearType Then
                If MsgBox("Are you sure you want to clear the form", MsgBoxStyle.YesNo, "Choose either yes or no") = MsgBoxResult.No Then Exit Sub
                CLVar.dbHandleState = True
                CLVar.GenTool.ClearControls(_frm)
                PrepareEdit()
                If Not _CControl Is Nothing Then
                    _CControl.Text = _ControlCaption
                End If
            End If
            If _ButtonType = ActionButton.SaveType Then
                GoSave()
            End If
            If _ButtonType = ActionButton.CloseForm Then
                ' A form is closed, not disposed: Mono re-enables the windows a modal dialog disabled only on close.
                If TypeOf _frm Is Form Then CType(_frm, Form).Close() Else _frm.Dispose()
            End If
            If _ButtonType = ActionButton.DeleteRecord Then
                GoDelete()
            End If
            If _ButtonType = ActionButton.RefreshGridView Then
                MoreOnreload()
            End If
        Catch ex As Exception
            ProcessStatus = ex.Message
            MessageBox.Show("System cannot process the request specified, please check well and try again", "Error")
            Exit Sub
        End Try
    End Sub


    Private Sub NorvinixButton_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.MouseLeave
        If Not _LeaveImage Is Nothing Then
            Me.BackgroundImage = _LeaveImage
            Me.BackgroundImageLayout = ImageLayout.Stretch
        End If
        If Not _HoverControl Is Nothing And _HoverMessageLeave <> "" Then
            _HoverControl.Text = _HoverMessageLeave
        End If
    End Sub

    Private Sub NorvinixButton_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.MouseHover
        If Not _HoverImage Is Nothing Then
            Me.BackgroundImage = _HoverImage
            Me.BackgroundImageLayout = ImageLayout.Stretch
        End If
        If Not _HoverControl Is Nothing And _HoverMessage <> "" Then
            _HoverControl.Text = _HoverMessage
        End If
    End Sub


    <ComponentModel.Category("Norvinix"), ComponentModel.Description("Specify Hover Control in which hover message will be displayed on"), ComponentModel.DefaultValue(CObj(Nothing))> _
    Public Property HoverControl() As System.Windows.Forms.Control
        Get
            Return _HoverControl
        End Get
        Set(ByVal value As System.Windows.Forms.Control)
            _HoverControl = value
            If Not _HoverControl Is Nothing Then
                _HoverMessageLeave = value.Text
            End If
        End Set
    End Property


    <ComponentModel.Category("Norvinix"), ComponentModel.Description("Specify Hover Message"), ComponentModel.DefaultValue(CObj(Nothing))> _
        Public Property HoverMessageLeave() As String
        Get
            Return _HoverMessageLeave
        End Get
        Set(ByVal value As String)
            _HoverMessageLeave = value
        End Set
    End Property


    <ComponentModel.Category("Norvinix"), ComponentModel.Description("Specify Hover Message"), ComponentModel.DefaultValue(CObj(Nothing))> _
    Public Property HoverMessage() As String
        Get
            Return _HoverMessage
        End Get
        Set(ByVal value As String)
            _HoverMessage = value
        End Set
    End Property


    Private Sub _CheckBox4Clear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _CheckBox4Clear.Click
        If Not _CheckBox4Clear Is Nothing Then
            _ClearAfterSaving = _CheckBox4Clear.Checked
        End If
    End Sub

    Private Sub _CheckBox4Reload_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _CheckBox4Reload.Click
        If Not _CheckBox4Reload Is Nothing Then
            _ReLoadData = _CheckBox4Reload.Checked
        End If
    End Sub


End Class
