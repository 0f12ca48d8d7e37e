<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class System_Setup
    Inherits SMS_Blast_Tool_8._0.BaseForm

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents NorvinixButton1 As NorvinixButton
    Friend WithEvents btnSave As NorvinixButton
    Friend WithEvents txtVersionName As NorvinixTextBox
    Friend WithEvents btnBackupRestore As NorvinixButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents chkAutoBackup As NorvinixCheckBox
    Friend WithEvents cboBackupFreq As NorvinixComboBox
    Friend WithEvents txtBackupPaths As NorvinixTextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents btnBrowse As NorvinixButton
    Friend WithEvents NorvinixButton2 As NorvinixButton
    Friend WithEvents grd As NorvinixGridView
    Friend WithEvents lblHoverControl As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents chkAutoUpload As NorvinixCheckBox
    Friend WithEvents txtCompanyName As NorvinixTextBox
    Friend WithEvents txtServiceType As NorvinixTextBox
    Friend WithEvents lblActivate As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CboUploadSeekTime As NorvinixComboBox
    Friend WithEvents cboClientVersion As NorvinixComboBox
    Friend WithEvents txtID As NorvinixTextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cboAbnormalDigit As NorvinixComboBox
    Friend WithEvents NorvinixCheckBox4 As NorvinixCheckBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cboMaxDigit As NorvinixComboBox
    Friend WithEvents lblBlastSpeed As System.Windows.Forms.Label
    Friend WithEvents cboBlastSpeed As NorvinixComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtZipCode As NorvinixTextBox
    Friend WithEvents NorvinixCheckBox3 As NorvinixCheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents NorvinixCheckBox2 As NorvinixCheckBox
    Friend WithEvents txtUniqueCode As NorvinixTextBox
    Friend WithEvents NorvinixCheckBox1 As NorvinixCheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtSender As NorvinixTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtPassword As NorvinixTextBox
    Friend WithEvents txtUsername As NorvinixTextBox
    Friend WithEvents btnClientFiles As NorvinixButton
    Friend WithEvents btnErrorViewer As NorvinixButton
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents btnTestEmail As NorvinixButton
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtDisplayedEmail As NorvinixTextBox
    Friend WithEvents txtSMPTPassword As NorvinixTextBox
    Friend WithEvents txtSMPTUsername As NorvinixTextBox
    Friend WithEvents txtSMPTAddress As NorvinixTextBox
    Friend WithEvents btnLANTest As NorvinixButton
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtftpLANPassword As NorvinixTextBox
    Friend WithEvents txtftpLANUsername As NorvinixTextBox
    Friend WithEvents txtftpLANAddress As NorvinixTextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents cboSMSBlastTime As NorvinixComboBox
    Friend WithEvents chkEmailBlastSupport As NorvinixCheckBox
    Friend WithEvents chkEmailreadSupport As NorvinixCheckBox
    Friend WithEvents chkEnableTwoWayMessagin As NorvinixCheckBox
    Friend WithEvents chkEnableSMSMessaging As NorvinixCheckBox
    Friend WithEvents cboMailRetryTime As NorvinixComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
End Class
