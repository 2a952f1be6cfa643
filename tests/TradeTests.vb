''' <summary>
''' Checks the new-trade panel, booking trades into the grid, and the trades view, each on a
''' MainForm that LoggedIn has already taken through the login dialog.
''' </summary>
Public Class TradeTests

    ''' <summary>
    ''' The three entry fields that a new trade or a booking is expected to clear.
    ''' </summary>
    Private Shared Function Fields(ByVal main As MainForm) As String()
        Return {main.txtNominal.Text, main.txtCurr1.Text, main.txtCurr2.Text}
    End Function

    <Fact>
    Sub NewTradeShowsThePanelWithTheNextTradeID()
        Run(Sub()
                Dim main = LoggedIn()
                main.newTradeToolStripMenuItem.PerformClick()
                Assert.True(main.newTrade.Visible)
                ' Child index 0 is the front of the z-order, so the panel covers the other views.
                Assert.Equal(0, main.Controls.GetChildIndex(main.newTrade))
                Assert.Equal("1001", main.txtTradeID.Text)

                main.txtNominal.Text = "500"
                main.txtCurr1.SelectedItem = "EUR"
                main.txtCurr2.SelectedItem = "USD"
                main.newTradeToolStripMenuItem.PerformClick()
                ' The ID advances on each new trade even when nothing was booked: 1001, then 1002.
                Assert.Equal("1002", main.txtTradeID.Text)
                Assert.Equal({"", "", ""}, Fields(main))
            End Sub)
    End Sub

    <Fact>
    Sub BookAddsEachTradeToTheGridAndResetsThePanel()
        Run(Sub()
                Dim main = LoggedIn()
                main.newTradeToolStripMenuItem.PerformClick()
                Dim expected As New List(Of String())
                For Each trade In {({"2026-03-02", "1000000", "EUR", "USD"}), ({"2026-04-15", "250", "GBP", "JPY"})}
                    main.dteTradeDate.Value = Date.Parse(trade(0))
                    main.txtNominal.Text = trade(1)
                    main.txtCurr1.SelectedItem = trade(2)
                    main.txtCurr2.SelectedItem = trade(3)
                    ' The expected row is read before booking, because booking clears the fields.
                    expected.Add({main.txtTradeID.Text, main.dteTradeDate.Text, trade(1), trade(2), trade(3)})

                    ' Book counts the messages shown, so exactly one confirmation is expected per
                    ' trade.
                    Assert.Equal(1, Book(main))
                    Assert.Equal({"", "", ""}, Fields(main))
                Next

                ' Two bookings starting at 1001 use 1001 and 1002, leaving 1003 next.
                Assert.Equal("1003", main.txtTradeID.Text)
                Assert.Equal(expected, main.dataTrades.Rows.Cast(Of DataGridViewRow)().Select(Function(row) row.Cells.Cast(Of DataGridViewCell)().Select(Function(cell) CStr(cell.Value)).ToArray()))
            End Sub)
    End Sub

    <Fact>
    Sub ViewTradesShowsTheBookedTradesInFront()
        Run(Sub()
                Dim main = LoggedIn()
                main.newTradeToolStripMenuItem.PerformClick()
                main.txtNominal.Text = "100"
                Book(main)
                main.TradesToolStripMenuItem.PerformClick()

                Assert.True(main.trades.Visible)
                ' A lower child index is nearer the front, so the grid sits above the new-trade
                ' panel.
                Assert.True(main.Controls.GetChildIndex(main.trades) < main.Controls.GetChildIndex(main.newTrade))
                Assert.Equal("1001", main.dataTrades.Rows.Cast(Of DataGridViewRow)().Single().Cells(0).Value)
            End Sub)
    End Sub
End Class
