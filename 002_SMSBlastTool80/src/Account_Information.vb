' Shows SMS pricing for an account: tier prices and quantity breakpoints are read from the config
' table into a grid, and the grid is then used to price a quantity or to find how many SMS an
' amount buys. Price data is refreshed when the form is shown. A background thread runs the
' reseller download and sets flags that a timer polls. Once the download ends, the timer reads the
' config row and rebuilds the grid and bank details. Both calculators depend on the grid rows and
' the tag string stored on each row.
Imports System.Threading
Public Class Account_Information
    ''' <summary>
    ''' Currency prefix put before every shown price; it is filled from the CurName column whenever
    ''' the config row is read.
    ''' </summary>
    Dim CurName As String = ""
    ''' <summary>
    ''' Count of SMS found by the last amount lookup; the two amount routines both reset and advance
    ''' it.
    ''' </summary>
    Dim H As Long = 0
    ''' <summary>
    ''' Result of the reseller download, written by the background thread and read later by
    ''' getFromDatabase to choose the title text.
    ''' </summary>
    Dim DetailsFinised As Boolean
    ''' <summary>
    ''' Set True in the Finally of getDetailsValue, so the timer proceeds whether the download
    ''' succeeded or threw.
    ''' </summary>
    Dim IsItProcesses As Boolean
    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        Try
            ' An empty or zero quantity gives an empty price string, which Val turns into 0 in the
            ' message below.
            Dim price As String = GoGenerate(txtCalculate.Text)
            lblResult.Text = "To Purchase " & Format(Val(txtCalculate.Text), "0,0") & " sms , you will pay " & CurName & Format(Val(price), "0,0.00") & vbCrLf & "Thank you"
            CLVar.GenTool.CreateAuditHistory("Calculated SMS Price of  " & Val(txtCalculate.Text))
        Catch ex As Exception
            MessageBox.Show("Error occured.. please try again", "Error", MessageBoxButtons.OK)
        End Try

    End Sub
    ''' <summary>
    ''' Finds the first grid row whose tag range holds the quantity and multiplies by that row's
    ''' unit price; e.g. tag "101|500|0.8" with 200 sms gives 160. Returns "" when no row matches.
    ''' </summary>
    Private Function GoGenerate(ByVal smsValue As String)
        Dim price As String = ""
        If Val(smsValue) = 0 Then Return ""
        For mI As Integer = 0 To grd.RowCount - 1
            Dim CombinedValue As String = grd.Rows(mI).Cells(0).Tag.ToString
            Dim SplittedValue As String() = CombinedValue.Split("|")
            ' Open-ended rows have tags like "|501|0.6", so the first part is empty and Val gives
            ' 0; such a row matches any quantity at or above its second part.
            If Val(SplittedValue(0)) = 0 Then
                If Val(smsValue) >= Val(SplittedValue(1)) Then
                    price = Val(smsValue) * Val(SplittedValue(2))
                    Exit For
                End If
            ElseIf Val(smsValue) >= Val(SplittedValue(0)) And Val(smsValue) <= Val(SplittedValue(1)) Then
                price = Val(smsValue) * Val(SplittedValue(2))
                Exit For
            End If
        Next
        Return price
    End Function
    Public Function goGenerateAmount(ByVal AmountValued As String) As String
        Try
            ' Reloads the config row and rebuilds the grid before searching, so the result uses
            ' current prices rather than whatever the form last showed.
            Dim Records As DataSet = CLVar.GenTool.DataSetData("Select ramt,rqty,raccountName,raccountNumber,rbankBranch,rbankName,CurName,rMessage from config")
            Dim ramt As String
            Dim rqty As String
            Dim raccountName As String
            Dim raccountNumber As String
            Dim rbankBranch As String
            Dim rbankName As String
            Dim rMessage As String
            If Records.Tables(0).Rows.Count > 0 Then
                With Records.Tables(0).Rows(0)
                    ramt = IIf(.IsNull("ramt"), "", .Item("ramt"))
                    rqty = IIf(.IsNull("rqty"), "", .Item("rqty"))
                    raccountName = IIf(.IsNull("raccountName"), "", .Item("raccountName"))
                    raccountNumber = IIf(.IsNull("raccountNumber"), "", .Item("raccountNumber"))
                    rbankBranch = IIf(.IsNull("rbankBranch"), "", .Item("rbankBranch"))
                    rbankName = IIf(.IsNull("rbankName"), "", .Item("rbankName"))
                    CurName = IIf(.IsNull("CurName"), "", .Item("CurName"))
                    rMessage = IIf(.IsNull("rMessage"), "", .Item("rMessage"))
                End With
                GoPutOrdered(ramt, rqty, raccountName, raccountNumber, rbankBranch, rbankName, CurName, rMessage, False)
            End If
            Records.Dispose()

            H = 0
            ' Starts the search at one hundredth of the amount when the amount exceeds 100, to
            ' skip the smallest counts.
            If Val(AmountValued) > 100 Then H = (Val(AmountValued) / 100)
            Dim Summed As Long = 0
            Dim BasedValuedAmount As Single = Val(AmountValued)
            ' Each pass prices the current count and then advances it, so the loop ends one count
            ' past the first count whose price exceeds the amount.
            While Summed <= BasedValuedAmount
                Summed = Val(GoGenerate(H.ToString))
                H += 1
                Application.DoEvents()
            End While
            Return H.ToString
        Catch ex As Exception
            ' Any failure, including a missing config table, reports zero SMS.
            Return "0"
        End Try
    End Function
    Private Sub btnSMSAmt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSMSAmt.Click
        Try
            If Val(txtSMSAmt.Text) = 0 Then Exit Sub
            lblWait.Start = True
            H = 0
            ' The same starting shortcut as goGenerateAmount; amounts of 100 or less start
            ' counting from zero.
            If Val(txtSMSAmt.Text) > 100 Then H = (Val(txtSMSAmt.Text) / 100)
            Dim BasedValuedAmount As Single = Val(txtSMSAmt.Text)
            ' Steps one sms at a time while one more still fits the amount. DoEvents keeps
            ' the window painting meanwhile.
            While Val(GoGenerate((H + 1).ToString)) <= BasedValuedAmount
                H += 1
                Application.DoEvents()
            End While
            CLVar.GenTool.CreateAuditHistory("Obtained Quantity of sms " & txtSMSAmt.Text & " can purchase")
        Catch ex As Exception
            MessageBox.Show("Error Occured.. please try again", "Error", MessageBoxButtons.OK)
        End Try
        lblWait.Start = False
        ' Runs after the Try even on error, so the label shows whatever count H reached together
        ' with that count's price.
        lblResult.Text = "With " & CurName & Format(Val(GoGenerate(H.ToString)), "0,0") & " you can purchase  " & Format(H, "0,0") & " sms " & vbCrLf & "Thank you"
    End Sub

    Private Sub txtSMSAmt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSMSAmt.KeyPress
        ' Enter in the quantity-by-amount box triggers the same handler as the button.
        If e.KeyChar = Chr(Keys.Enter) Then btnSMSAmt_Click(sender, e)
    End Sub

    Private Sub txtCalculate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCalculate.KeyPress
        ' Enter in the quantity box runs the price calculation.
        If e.KeyChar = Chr(Keys.Enter) Then btnCalculate_Click(sender, e)
    End Sub

    Private Sub btnCurrency_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCurrency.Click
        Try
            ' Opens the currency converter page inside the application's web display form; any
            ' error is ignored.
            Dim ObjComSend As New GeneralWebDisplay
            ObjComSend.WebAddress = "http://www.xe.com/ucc/full"
            CLVar.GenTool.LoadForms(ObjComSend, Me)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds both combo lists, the grid and the bank text. ramt and rqty are comma lists that
    ''' must line up entry for entry; dontsavegain is not read here.
    ''' </summary>
    Private Sub GoPutOrdered(ByVal ramt As String, ByVal rqty As String, ByVal raccountName As String, ByVal raccountNumber As String, ByVal rbankBranch As String, ByVal rbankName As String, ByVal CurName As String, ByVal rMessage As String, ByVal dontsavegain As Boolean)
        Dim someValuyes As String()
        Dim thread As String = ""
        cboPriceTab.Items.Clear()
        CboQty.Items.Clear()
        someValuyes = ramt.Split(",")
        Dim sms As String() = rqty.Split(",")
        For mI As Integer = 0 To someValuyes.Length - 1
            cboPriceTab.Items.Add(someValuyes(mI).ToString)
            CboQty.Items.Add(sms(mI).ToString)
        Next
        'this section grid view
        grd.AllowUserToAddRows = False
        ' One grid row per price entry; AllowUserToAddRows is turned off first so no blank new-row
        ' line is counted.
        grd.RowCount = cboPriceTab.Items.Count
        For mI As Integer = 0 To cboPriceTab.Items.Count - 1
            ' Only the last index takes this branch. With rqty "0,100,500" and ramt "1,0.8,0.6"
            ' the rows become 1 to 100 at 1, 101 to 500 at 0.8, and above 501 at 0.6.
            If mI + 1 > CboQty.Items.Count - 1 Then
                grd.Rows(mI).Cells(1).Value = CurName & " " & cboPriceTab.Items.Item(mI)
                grd.Rows(mI).Cells(0).Value = "Above " & Format(Val(CboQty.Items.Item(mI)) + 1, "0,0")
                ' The leading "|" leaves the lower field empty, which GoGenerate reads as the
                ' open-ended tier.
                grd.Rows(mI).Cells(0).Tag = "|" & Val(CboQty.Items.Item(mI)) + 1 & "|" & cboPriceTab.Items.Item(mI)
            Else
                grd.Rows(mI).Cells(1).Value = CurName & " " & cboPriceTab.Items.Item(mI)
                grd.Rows(mI).Cells(0).Value = "Between " & Format(Val(CboQty.Items.Item(mI)) + 1, "0,0") & " To " & Format(Val(CboQty.Items.Item(mI + 1)), "0,0")
                ' The tag stores lower|upper|price for GoGenerate; the visible cell text is only
                ' for display.
                grd.Rows(mI).Cells(0).Tag = Val(CboQty.Items.Item(mI)) + 1 & "|" & CboQty.Items.Item(mI + 1) & "|" & cboPriceTab.Items.Item(mI)
            End If

        Next
        'this secti is for the bank detail
        lblBankD.AppendText("Account Name: " & raccountName & vbCrLf)
        ' AppendText adds to the existing text, so each rebuild adds another copy of the bank
        ' details.
        lblBankD.AppendText("Account Number: " & raccountNumber & vbCrLf)
        lblBankD.AppendText("Bank Name: " & rbankName & vbCrLf)
        lblBankD.AppendText("Bank Brach Address: " & rbankBranch & vbCrLf)
        lblBankD.AppendText(rMessage)


    End Sub

    Private Sub Account_Information_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Me.Text = "Downloading price details please wait..."
        ' The balance is fetched only when no remaining quantity is known.
        If CLVar.QtyLeft <= 0 Then CLVar.GenTool.getSMSBalance(lblACCDetail, btnCalculate)
        ' The download runs off the UI thread; the timer waits for it by polling IsItProcesses.
        Dim threadY As New Thread(AddressOf getDetailsValue)
        threadY.Start()

    End Sub
    Private Sub getDetailsValue()
        Try
            IsItProcesses = False
            DetailsFinised = CLVar.GenTool.goDownloadReseller(True)

        Catch ex As Exception
        Finally
            ' Set in Finally so an exception in the download cannot leave the timer waiting
            ' forever.
            IsItProcesses = True
        End Try
    End Sub
    Private Sub getFromDatabase()
        Try
            ' A failed or thrown download leaves DetailsFinised False, and the grid then shows
            ' prices already in the local database.
            If DetailsFinised = False Then
                Me.Text = "Connection was not successful... Data are offline"
            Else
                Me.Text = "Connection was successful,you are viewing live price"
            End If


            Dim Records As DataSet = CLVar.GenTool.DataSetData("Select ramt,rqty,raccountName,raccountNumber,rbankBranch,rbankName,CurName,rMessage from config")
            Dim ramt As String
            Dim rqty As String
            Dim raccountName As String
            Dim raccountNumber As String
            Dim rbankBranch As String
            Dim rbankName As String
            Dim rMessage As String
            If Records.Tables(0).Rows.Count > 0 Then
                With Records.Tables(0).Rows(0)
                    ramt = IIf(.IsNull("ramt"), "", .Item("ramt"))
                    rqty = IIf(.IsNull("rqty"), "", .Item("rqty"))
                    raccountName = IIf(.IsNull("raccountName"), "", .Item("raccountName"))
                    raccountNumber = IIf(.IsNull("raccountNumber"), "", .Item("raccountNumber"))
                    rbankBranch = IIf(.IsNull("rbankBranch"), "", .Item("rbankBranch"))
                    rbankName = IIf(.IsNull("rbankName"), "", .Item("rbankName"))
                    CurName = IIf(.IsNull("CurName"), "", .Item("CurName"))
                    rMessage = IIf(.IsNull("rMessage"), "", .Item("rMessage"))
                End With
                GoPutOrdered(ramt, rqty, raccountName, raccountNumber, rbankBranch, rbankName, CurName, rMessage, False)
            Else
                ' An empty config table leaves the grid and bank details unchanged.
                Me.Text = "fetching data from your system was not successful... Database is offline"
            End If
            Records.Dispose()
        Catch ex As Exception
            MessageBox.Show("Connection was not successful... please try again")
        End Try
    End Sub

    Private Sub timerSendA_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timerSendA.Tick
        ' The timer stops itself before loading, so the database read and grid rebuild happen once
        ' per showing.
        If IsItProcesses Then
            timerSendA.Enabled = False
            timerSendA.Stop()
            getFromDatabase()
        End If
    End Sub
End Class
