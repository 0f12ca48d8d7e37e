' Lets the user pick columns of a report grid to total, then adds or refreshes a Summary row at
' the bottom of that grid. The caller sets grdFormat before the form loads. Load lists each
' visible report column as a row in grd and keeps that column's index in the Tag of the row's
' first cell. On OK, the ticked rows become column indexes, and every data row is added into the
' Summary row; columns also ticked in the third cell then get thousands separators and two
' decimals.
Option Explicit On

Public Class SetSummary


    Private _grdFormat As DataGridView

    Public Property grdFormat() As DataGridView
        Get
            Return _grdFormat
        End Get
        Set(ByVal value As DataGridView)
            _grdFormat = value
        End Set
    End Property
#Region "Code Proper"
    Private Sub SetSummary_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '*******************************************
        'Fill the grid with the column headers of the report grid
        '*******************************************
        If _grdFormat Is Nothing Then
            Me.Close()
            Return
        End If
        ' RI runs one ahead of the row being filled. Hidden columns are skipped, so grd row
        ' numbers need not match report column indexes.
        Dim RI, CI As Int16
        RI = 1
        For CI = 0 To _grdFormat.ColumnCount - 1
            If _grdFormat.Columns(CI).Visible = True Then
                grd.RowCount = RI
                grd.Rows(RI - 1).Cells(0).Value = _grdFormat.Columns(CI).HeaderText
                grd.Rows(RI - 1).Cells(1).Value = False
                grd.Rows(RI - 1).Cells(2).Value = False
                ' btnOk_Click reads this Tag back to find the report column.
                grd.Rows(RI - 1).Cells(0).Tag = CI
                RI = RI + 1
            End If
        Next
    End Sub
    Dim wq As New ArrayList
    Dim wl As New ArrayList
    Dim wd As New ArrayList

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        '**************************************************************
        'Add a summary row totalling the chosen columns
        '*************************************************************
        Dim PName As String = ""

        Try
            If MessageBox.Show("Do You Want To Continue", "Choose Either Yes Or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Return
            Dim Row_no As Long = 0
            wl.Clear()
            wq.Clear()
            wd.Clear()
            Dim RI, CI As Int16
            Dim myCheckBoxCell As DataGridViewCheckBoxCell
            Dim myCheckBoxCell2 As DataGridViewCheckBoxCell
            For RI = 0 To grd.RowCount - 1
                myCheckBoxCell = grd.Rows(RI).Cells(1)
                If myCheckBoxCell.Value = True Then
                    wl.Add(grd.Rows(RI).Cells(0).Tag)
                    myCheckBoxCell2 = grd.Rows(RI).Cells(2)
                    ' Formatting is recorded only for columns that are also summed.
                    If myCheckBoxCell2.Value = True Then
                        wd.Add(grd.Rows(RI).Cells(0).Tag)
                    End If
                End If
            Next
            If wl.Count <= 0 Then
                MessageBox.Show("You have not choosen column you want to sum", "Please choose an item")
                Return
            End If
            Dim RowsCount As Long = _grdFormat.RowCount
            ' An existing Summary row is reused, and RowsCount drops by one so its old totals are
            ' not added into the new ones.
            If _grdFormat.Rows(_grdFormat.RowCount - 1).Cells(1).Value <> "Summary" Then
                _grdFormat.RowCount = _grdFormat.RowCount + 1
                _grdFormat.Rows(_grdFormat.RowCount - 1).Cells(1).Value = "Summary"
            Else
                RowsCount = RowsCount - 1
            End If
            Dim UserPrivilege, CA As Int16
            ' Column 1 holds the label. Resetting each cell to a space restarts its total at zero,
            ' since Val of a space is 0.
            For CA = 2 To _grdFormat.ColumnCount - 1
                _grdFormat.Rows(_grdFormat.RowCount - 1).Cells(CA).Value = " "
            Next
            For RowIndex As Long = 0 To RowsCount - 1
                For UserPrivilege = 0 To wl.Count - 1
                    CA = Val(wl(UserPrivilege))
                    ' Commas are stripped because Val stops reading at them; cells "1,200" and
                    ' "300" give 1500.
                    Dim bv As Double = Val(_grdFormat.Rows(_grdFormat.RowCount - 1).Cells(CA).Value.ToString.Replace(",", ""))
                    _grdFormat.Rows(_grdFormat.RowCount - 1).Cells(CA).Value = (bv + Val(Convert.ToString(_grdFormat.Rows(RowIndex).Cells(CA).Value).Replace(",", ""))).ToString
                Next
                Application.DoEvents()
            Next
            For UserPrivilege = 0 To wd.Count - 1
                CI = Val(wd(UserPrivilege))
                ' Continuing the example, 1500 becomes "1,500.00".
                _grdFormat.Rows(_grdFormat.RowCount - 1).Cells(CI).Value = Format(Val(_grdFormat.Rows(_grdFormat.RowCount - 1).Cells(CI).Value), "0,0.00")
            Next
            Me.Close()
        Catch ex As Exception
            MessageBox.Show("Error Occured, cannot continue", "Error!!!")
        End Try
    End Sub
#End Region
End Class
