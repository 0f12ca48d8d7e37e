' Declares a form derived from BaseForm that holds the controls of a data-import screen: text
' boxes, a grid, buttons, a combo box, radio buttons and checkboxes. It also keeps one empty path
' string per kind of data source and the database type read when the form is created. The form is
' built by InitializeComponent, and Dispose releases its component container.
Imports System.Data.OleDb
Imports System.IO.Path
Imports System.Net.Mime.MediaTypeNames
Imports System.Data.SqlClient
Imports System.DirectoryServices


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Mobile_Extractor
    Inherits BaseForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets event handlers attach to these controls with Handles clauses.
    ''' </summary>
    Friend WithEvents NorvinixLabel8 As NorvinixLabel
    Friend WithEvents NorvinixLabel9 As NorvinixLabel
    Friend WithEvents NorvinixLabel10 As NorvinixLabel
    Friend WithEvents NorvinixLabel11 As NorvinixLabel
    Friend WithEvents NorvinixLabel12 As NorvinixLabel
    Friend WithEvents NorvinixLabel13 As NorvinixLabel
    Friend WithEvents NorvinixLabel14 As NorvinixLabel
    Friend WithEvents NorvinixLabel15 As NorvinixLabel
    Friend WithEvents txtColumnRange As NorvinixTextBox
    Friend WithEvents NorvinixLabel16 As NorvinixLabel
    Friend WithEvents txtRowRange As NorvinixTextBox
    Friend WithEvents NorvinixCheckBox1 As NorvinixCheckBox
    Friend WithEvents chkNoHearder As NorvinixCheckBox
    Friend WithEvents chkIsExcelCSV As NorvinixCheckBox
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents NorvinixLabel17 As NorvinixLabel
    Friend WithEvents NorvinixLabel18 As NorvinixLabel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtTextZipName As NorvinixTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtTextColName As NorvinixTextBox
    Friend WithEvents btnTextBulksms As NorvinixButton
    Friend WithEvents txttextMD As NorvinixTextBox
    Friend WithEvents grdText As NorvinixGridView
    Friend WithEvents btnTextImport As NorvinixButton
    Friend WithEvents btnFetchText As NorvinixButton
    Friend WithEvents txtTextIDName As NorvinixTextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents btnSaveText As NorvinixButton
    Friend WithEvents cbotxtGroup As NorvinixComboBox
    Friend WithEvents txtGroupID As NorvinixTextBox
    Friend WithEvents optCommas As NorvinixRadioButton
    Friend WithEvents optLines As NorvinixRadioButton
    Friend WithEvents ckhReformat As NorvinixCheckBox

    ''' <summary>
    ''' Each path string starts empty, and nothing shown here assigns them.
    ''' </summary>
    Dim ExcelPath As String = ""
    Dim AccessPath As String = ""
    Dim SQLServerPath As String = ""
    Dim MySQLpath As String = ""
    Dim OraclePath As String = ""
    Dim ODBCPath As String = ""
    Dim TextPath As String = ""

    ''' <summary>
    ''' The field initializer copies the Integer value once, when the form is constructed, so later
    ''' changes to CLVar._TypeOfDatabase do not reach this form.
    ''' </summary>
    Dim dbTypical As Integer = CLVar._TypeOfDatabase
    Dim LocalDBPath As String = ""
    Dim dbOriginal As String = ""

    ''' <summary>
    ''' Field initializers run before this body, so the paths and dbTypical already hold their
    ''' values when InitializeComponent builds the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on an explicit Dispose, not during finalization, and only
        ' when it was created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on every path, so BaseForm always releases its own resources.
        MyBase.Dispose(disposing)
    End Sub
End Class
