''' <summary>
''' Draws a poll bar chart onto Panel1 from the grid assigned through gridChart, using cell 4 of
''' each row as a percentage and cell 2 as the choice text. gridChart, highestScoreValue and
''' highestScore must be set before the form is shown, because the Shown handler builds the chart
''' from them. Bars whose percentage equals highestScoreValue are drawn in red. Two menu items print
''' the form's client area in landscape with zero margins, one to a preview and one to the printer.
''' </summary>
Public Class pollChart

    Dim _gridChart As NorvinixGridView
    ''' <summary>
    ''' Compared with each row's parsed percentage to choose the highlight colour. The highestScore
    ''' property does not affect colour; it only shifts the label positions.
    ''' </summary>
    Friend highestScoreValue As Integer
    Public Property highestScore() As Integer
        Get
            Return _highestScore
        End Get
        Set(ByVal value As Integer)
            _highestScore = value
        End Set
    End Property

    ''' <summary>
    ''' Added to Panel1.Top + 250 for the choice label and subtracted from it for the percentage
    ''' label, so a larger value pushes the two labels further apart.
    ''' </summary>
    Private _highestScore As Integer
    Public Property gridChart() As NorvinixGridView
        Get
            Return _gridChart
        End Get
        Set(value As NorvinixGridView)
            _gridChart = value
        End Set
    End Property

    Private Sub AddControlDisplay()

        Dim myButton As NorvinixButton
        Dim buttonHeight As Integer = 0
        Dim controlYaxis As Boolean
        ' The first bar is placed 20 px left of the panel's horizontal centre, and later bars fan
        ' out from there.
        Dim controlXaxis As Long = CLng(Panel1.Width / 2 - 20)
        Dim controlXaxisRight As Integer = CInt(controlXaxis)
        Dim controlXaxisLeft As Integer = CInt(controlXaxis)
        Dim labelPercentage As Label
        Dim labelChoice As Label
        ' Each grid row adds one bar and two labels, so an empty grid adds nothing.
        For i As Long = 0 To _gridChart.RowCount - 1
            myButton = New NorvinixButton
            myButton.Font = New Font("Tahoma", 8)
            myButton.SetCustomImage = NorvinixButton.SetCustomImageOption.OrdinaryBackGround
            labelChoice = New Label
            labelPercentage = New Label
            labelChoice.Font = New Font("Tahoma", 8)
            labelPercentage.Font = New Font("Tahoma", 8)
            AddHandler myButton.Click, AddressOf ObjectFileLoad
            myButton.AutoSize = False
            labelChoice.AutoSize = False
            labelPercentage.AutoSize = False
            ' Val reads the leading number once "%" is removed, and a non-numeric cell reads as 0.
            ' The height is percent × 3 + 1, so "40%" gives 121 px and "0%" still gives a 1 px
            ' bar.
            buttonHeight = Val(_gridChart.Rows(i).Cells(4).Value.ToString.Replace("%", "")) * 3 + 1
            myButton.Size = New Size(30, buttonHeight)
            myButton.Anchor = AnchorStyles.Bottom
            labelPercentage.Anchor = AnchorStyles.Bottom
            labelPercentage.Size = New Size(50, 50)
            labelPercentage.BackColor = Color.Transparent
            labelPercentage.TextAlign = ContentAlignment.TopLeft
            labelPercentage.Text = _gridChart.Rows(i).Cells(4).Value
            labelChoice.Size = New Size(50, 200)
            labelChoice.Anchor = AnchorStyles.Bottom
            labelChoice.BackColor = Color.Transparent
            labelChoice.Text = _gridChart.Rows(i).Cells(2).Value
            labelChoice.TextAlign = ContentAlignment.TopLeft
            myButton.ToolTipBallon = True
            myButton.ToolTipValue = labelChoice.Text & " -> " & labelPercentage.Text
            ' Because the test is equality, every row tied at the top score is highlighted, not
            ' just the first.
            Dim tempHighscore As Integer = Val(labelPercentage.Text.Replace("%", ""))
            If highestScoreValue = tempHighscore Then
                myButton.BackColor = Color.Red
                labelPercentage.ForeColor = Color.Red
                labelChoice.ForeColor = Color.Red
            Else
                myButton.BackColor = Color.BlueViolet
                labelPercentage.ForeColor = Color.BlueViolet
                labelChoice.ForeColor = Color.Black
            End If
            ' Every bar's bottom edge sits at Panel1.Top + 360, so bars grow upward. A 121 px bar
            ' starts at Panel1.Top + 239.
            myButton.Location = New Point(controlXaxis, Panel1.Top + 360 - buttonHeight)
            labelChoice.Location = New Point(controlXaxis, Panel1.Top + 250 + _highestScore)
            labelPercentage.Location = New Point(controlXaxis, Panel1.Top - _highestScore + 250)

            Panel1.Controls.Add(myButton)
            Panel1.Controls.Add(labelPercentage)
            Panel1.Controls.Add(labelChoice)

            ' Trace with centre x: row 0 sits at x, row 1 at x+50, row 2 at x−50, row 3 at x+100,
            ' and so on. The 50 px step matches the label width.
            If (controlYaxis = False) Then
                controlXaxisRight = controlXaxisRight + 50
                controlXaxis = controlXaxisRight
                controlYaxis = True
            Else
                controlXaxisLeft = controlXaxisLeft - 50
                controlXaxis = controlXaxisLeft
                controlYaxis = False
            End If
            ' Lets the panel repaint as each bar is added, instead of once after the loop ends.
            Application.DoEvents()

        Next
    End Sub
    ''' <summary>
    ''' Attached to every bar's Click event in AddControlDisplay.
    ''' </summary>
    Private Sub ObjectFileLoad(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim tempObject As NorvinixButton = sender
        Dim getImagePath As String = ""
    End Sub


    ''' <summary>
    ''' Shown is raised only the first time the form is displayed, so the chart is built once, using
    ''' the panel's width at that moment.
    ''' </summary>
    Private Sub pollChart_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Panel1.Visible = True
        AddControlDisplay()
    End Sub

    ''' <summary>
    ''' Sends a landscape, margin-free image of the client area to a print preview.
    ''' </summary>
    Private Sub PrintPreviewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPreviewToolStripMenuItem.Click
        PrintForm1.Form = Me
        PrintForm1.PrintAction = Drawing.Printing.PrintAction.PrintToPreview
        PrintForm1.PrinterSettings.DefaultPageSettings.Landscape = True
        PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Bottom = 0
        PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Left = 0
        PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Right = 0
        PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Top = 0
        PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
    End Sub

    ''' <summary>
    ''' Uses the same page setup as the preview, but sends the output straight to the printer.
    ''' </summary>
    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        PrintForm1.Form = Me
        PrintForm1.PrinterSettings.DefaultPageSettings.Landscape = True
        PrintForm1.PrintAction = Drawing.Printing.PrintAction.PrintToPrinter
        PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Bottom = 0
        PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Left = 0
        PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Right = 0
        PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Top = 0
        PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
    End Sub
End Class
