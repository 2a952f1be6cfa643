<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.newTradeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TradesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.dteTradeDate = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.newTrade = New System.Windows.Forms.Panel()
        Me.txtNominal = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtTradeID = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnBook = New System.Windows.Forms.Button()
        Me.trades = New System.Windows.Forms.Panel()
        Me.dataTrades = New System.Windows.Forms.DataGridView()
        Me.id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TradeDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nominal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Curr1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Curr2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtCurr1 = New System.Windows.Forms.ComboBox()
        Me.txtCurr2 = New System.Windows.Forms.ComboBox()
        Me.MenuStrip1.SuspendLayout()
        Me.newTrade.SuspendLayout()
        Me.trades.SuspendLayout()
        CType(Me.dataTrades, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.ViewToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(640, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.newTradeToolStripMenuItem})
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(43, 20)
        Me.NewToolStripMenuItem.Text = "New"
        '
        'newTradeToolStripMenuItem
        '
        Me.newTradeToolStripMenuItem.Name = "newTradeToolStripMenuItem"
        Me.newTradeToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.newTradeToolStripMenuItem.Text = "Trade"
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TradesToolStripMenuItem})
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.ViewToolStripMenuItem.Text = "View"
        '
        'TradesToolStripMenuItem
        '
        Me.TradesToolStripMenuItem.Name = "TradesToolStripMenuItem"
        Me.TradesToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.TradesToolStripMenuItem.Text = "Trades"
        '
        'dteTradeDate
        '
        Me.dteTradeDate.Location = New System.Drawing.Point(82, 26)
        Me.dteTradeDate.Name = "dteTradeDate"
        Me.dteTradeDate.Size = New System.Drawing.Size(131, 20)
        Me.dteTradeDate.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(79, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Trade Date"
        '
        'newTrade
        '
        Me.newTrade.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.newTrade.Controls.Add(Me.txtCurr2)
        Me.newTrade.Controls.Add(Me.txtCurr1)
        Me.newTrade.Controls.Add(Me.btnBook)
        Me.newTrade.Controls.Add(Me.Label5)
        Me.newTrade.Controls.Add(Me.Label4)
        Me.newTrade.Controls.Add(Me.txtNominal)
        Me.newTrade.Controls.Add(Me.Label3)
        Me.newTrade.Controls.Add(Me.txtTradeID)
        Me.newTrade.Controls.Add(Me.Label2)
        Me.newTrade.Controls.Add(Me.dteTradeDate)
        Me.newTrade.Controls.Add(Me.Label1)
        Me.newTrade.Location = New System.Drawing.Point(0, 24)
        Me.newTrade.Name = "newTrade"
        Me.newTrade.Size = New System.Drawing.Size(527, 130)
        Me.newTrade.TabIndex = 3
        Me.newTrade.Visible = False
        '
        'txtNominal
        '
        Me.txtNominal.Location = New System.Drawing.Point(220, 26)
        Me.txtNominal.Name = "txtNominal"
        Me.txtNominal.Size = New System.Drawing.Size(61, 20)
        Me.txtNominal.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Location = New System.Drawing.Point(217, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Nominal"
        '
        'txtTradeID
        '
        Me.txtTradeID.Enabled = False
        Me.txtTradeID.Location = New System.Drawing.Point(15, 26)
        Me.txtTradeID.Name = "txtTradeID"
        Me.txtTradeID.Size = New System.Drawing.Size(61, 20)
        Me.txtTradeID.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Location = New System.Drawing.Point(12, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Trade ID"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Location = New System.Drawing.Point(287, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Curr1"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Location = New System.Drawing.Point(356, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(32, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Curr2"
        '
        'btnBook
        '
        Me.btnBook.Location = New System.Drawing.Point(13, 67)
        Me.btnBook.Name = "btnBook"
        Me.btnBook.Size = New System.Drawing.Size(75, 23)
        Me.btnBook.TabIndex = 11
        Me.btnBook.Text = "Book"
        Me.btnBook.UseVisualStyleBackColor = True
        '
        'trades
        '
        Me.trades.Controls.Add(Me.dataTrades)
        Me.trades.Location = New System.Drawing.Point(0, 174)
        Me.trades.Name = "trades"
        Me.trades.Size = New System.Drawing.Size(527, 143)
        Me.trades.TabIndex = 4
        Me.trades.Visible = False
        '
        'dataTrades
        '
        Me.dataTrades.AllowUserToAddRows = False
        Me.dataTrades.AllowUserToDeleteRows = False
        Me.dataTrades.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dataTrades.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.id, Me.TradeDate, Me.Nominal, Me.Curr1, Me.Curr2})
        Me.dataTrades.Location = New System.Drawing.Point(15, 3)
        Me.dataTrades.Name = "dataTrades"
        Me.dataTrades.ReadOnly = True
        Me.dataTrades.Size = New System.Drawing.Size(458, 126)
        Me.dataTrades.TabIndex = 0
        '
        'id
        '
        Me.id.HeaderText = "TradeID"
        Me.id.Name = "id"
        Me.id.ReadOnly = True
        '
        'TradeDate
        '
        Me.TradeDate.HeaderText = "Trade Date"
        Me.TradeDate.Name = "TradeDate"
        Me.TradeDate.ReadOnly = True
        '
        'Nominal
        '
        Me.Nominal.HeaderText = "Nominal"
        Me.Nominal.Name = "Nominal"
        Me.Nominal.ReadOnly = True
        '
        'Curr1
        '
        Me.Curr1.HeaderText = "Curr1"
        Me.Curr1.Name = "Curr1"
        Me.Curr1.ReadOnly = True
        '
        'Curr2
        '
        Me.Curr2.HeaderText = "Curr2"
        Me.Curr2.Name = "Curr2"
        Me.Curr2.ReadOnly = True
        '
        'txtCurr1
        '
        Me.txtCurr1.FormattingEnabled = True
        Me.txtCurr1.Items.AddRange(New Object() {"AUD", "EUR", "GBP", "USD", "JPY", "NZD"})
        Me.txtCurr1.Location = New System.Drawing.Point(290, 26)
        Me.txtCurr1.Name = "txtCurr1"
        Me.txtCurr1.Size = New System.Drawing.Size(61, 21)
        Me.txtCurr1.TabIndex = 4
        '
        'txtCurr2
        '
        Me.txtCurr2.FormattingEnabled = True
        Me.txtCurr2.Items.AddRange(New Object() {"AUD", "EUR", "GBP", "USD", "JPY", "NZD"})
        Me.txtCurr2.Location = New System.Drawing.Point(357, 26)
        Me.txtCurr2.Name = "txtCurr2"
        Me.txtCurr2.Size = New System.Drawing.Size(61, 21)
        Me.txtCurr2.TabIndex = 5
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 375)
        Me.Controls.Add(Me.trades)
        Me.Controls.Add(Me.newTrade)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GUI Test Application"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.newTrade.ResumeLayout(False)
        Me.newTrade.PerformLayout()
        Me.trades.ResumeLayout(False)
        CType(Me.dataTrades, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents newTradeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TradesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents dteTradeDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents newTrade As System.Windows.Forms.Panel
    Friend WithEvents txtNominal As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtTradeID As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnBook As System.Windows.Forms.Button
    Friend WithEvents trades As System.Windows.Forms.Panel
    Friend WithEvents dataTrades As System.Windows.Forms.DataGridView
    Friend WithEvents id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TradeDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nominal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Curr1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Curr2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtCurr1 As System.Windows.Forms.ComboBox
    Friend WithEvents txtCurr2 As System.Windows.Forms.ComboBox

End Class
