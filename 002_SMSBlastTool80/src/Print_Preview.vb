Public Class Print_Preview

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        ' Text is drawn from 50,50 in the box's font and is not wrapped to the page width.
        e.Graphics.DrawString(RichTextBox1.Text, RichTextBox1.Font, Brushes.Black, 50, 50)
        e.HasMorePages = False 'This is to prevent for going next page. As i setted single records to use only with in a page. You can add 'yes' if you use more than one record to print 
    End Sub

    Private Sub NorvinixButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NorvinixButton2.Click

        If MessageBox.Show("Do you want to choose from among your printer", "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            PrintDialog1.ShowDialog()
            PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
        End If




        PrintPreviewDialog1.Document = PrintDocument1

        PrintPreviewDialog1.UseAntiAlias = True

        PrintPreviewDialog1.ShowDialog()

    End Sub

    Private Sub Print_Preview_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With RichTextBox1
            ' Reads the labels, so callers must fill them before the form loads. Captions are
            ' padded to 25 characters so values start in one column.
            .Text = .Text & vbCrLf & _
                "Username === ".PadRight(25, " ") & lblUsername.Text & vbCrLf & _
                "Password === ".PadRight(25, " ") & lblpassword.Text & vbCrLf & _
                "Unique Code === ".PadRight(25, " ") & lblUniqueCode.Text & vbCrLf & _
                "Date Of Birth === ".PadRight(25, " ") & lblDOB.Text & vbCrLf & _
                "Password Hint === ".PadRight(25, " ") & LblPasswordHint.Text & vbCrLf & _
                vbCrLf & Date.Now.ToString
        End With
        ' Reads the clock again, so this can differ slightly from the printed time.
        lblDate.Text = Date.Now.ToString
    End Sub
End Class
