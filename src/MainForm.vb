Public Class MainForm

    Dim tradeID As Int32

    Private Sub newTradeAdd()
        ' Every call uses up an ID, including reopening the panel without booking.
        tradeID = tradeID + 1
        txtTradeID.Text = tradeID

        txtNominal.Text = ""
        txtCurr1.Text = ""
        txtCurr2.Text = ""

    End Sub

    Private Sub newTradeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles newTradeToolStripMenuItem.Click
        '' Increment TradeID - Next ID
        newTradeAdd()

        '' Set UI to Filled Screen
        newTrade.Dock = DockStyle.Fill
        ' Both panels fill the form, so the one brought to front hides the other.
        newTrade.BringToFront()

        '' Shows Panel 
        newTrade.Show()
    End Sub

    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Seed value. newTradeAdd increments before showing it, so the first trade gets 1001.
        tradeID = 1000
        '' Includes a login form prior to displaying the App to the user
        Dim loginDialog As New LoginForm

        loginDialog.ShowDialog()

        If loginDialog.loggedIn = False Then
            ' Closing the main form ends the application.
            Me.Close()
        End If
    End Sub

    Private Sub btnBook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBook.Click
        '' Add Row to DataGrid UI
        Dim rowIndex As Int32

        ' The cell indexes below follow the grid's column order in the designer; reordering the
        ' columns changes where each value lands.
        rowIndex = dataTrades.Rows.Add()
        '' Assign values to the Cell - TradeID, TradeDate, Nominal, Currency1, Currency 2
        dataTrades.Rows(rowIndex).Cells(0).Value = txtTradeID.Text
        dataTrades.Rows(rowIndex).Cells(1).Value = dteTradeDate.Text
        dataTrades.Rows(rowIndex).Cells(2).Value = txtNominal.Text
        dataTrades.Rows(rowIndex).Cells(3).Value = txtCurr1.Text
        dataTrades.Rows(rowIndex).Cells(4).Value = txtCurr2.Text

        MsgBox("Trade was booked")

        '' Reset Trades - Wipe the Data Fields
        newTradeAdd()
    End Sub

    Private Sub TradesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TradesToolStripMenuItem.Click

        '' Set UI to Filled Screen
        trades.Dock = DockStyle.Fill

        dataTrades.Dock = DockStyle.Fill

        '' Shows Panel 
        trades.BringToFront()
        trades.Show()

    End Sub

    Private Sub txtCurr2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCurr2.SelectedIndexChanged

    End Sub
End Class
