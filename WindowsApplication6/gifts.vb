''' <summary>
''' Gifts: pick a nation, then either give it money with btnGift or click one of your territories
''' on the map to give it that territory (Form1 handles the click).
''' </summary>
Public Class gifts
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents lblNation As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents lblAmount As System.Windows.Forms.Label
    Friend WithEvents udAmount As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnGift As System.Windows.Forms.Button
    Friend WithEvents lblInstructions As System.Windows.Forms.Label

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lblNation = New System.Windows.Forms.Label
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.lblAmount = New System.Windows.Forms.Label
        Me.udAmount = New System.Windows.Forms.NumericUpDown
        Me.btnGift = New System.Windows.Forms.Button
        Me.lblInstructions = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lblNation
        '
        Me.lblNation.Location = New System.Drawing.Point(12, 15)
        Me.lblNation.Name = "lblNation"
        Me.lblNation.Size = New System.Drawing.Size(80, 20)
        Me.lblNation.Text = "Give to:"
        '
        'ComboBox2 lists the nations in countryColors.nNames order; Form1 uses SelectedIndex
        'as an index into nNames.
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Items.AddRange(countryColors.dispNames)
        Me.ComboBox2.Location = New System.Drawing.Point(100, 12)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(150, 21)
        Me.ComboBox2.TabIndex = 0
        '
        'lblAmount
        '
        Me.lblAmount.Location = New System.Drawing.Point(12, 45)
        Me.lblAmount.Name = "lblAmount"
        Me.lblAmount.Size = New System.Drawing.Size(80, 20)
        Me.lblAmount.Text = "Money:"
        '
        'udAmount
        '
        Me.udAmount.Location = New System.Drawing.Point(100, 42)
        Me.udAmount.Maximum = New Decimal(10000)
        Me.udAmount.Name = "udAmount"
        Me.udAmount.Size = New System.Drawing.Size(70, 20)
        Me.udAmount.TabIndex = 1
        '
        'btnGift
        '
        Me.btnGift.Location = New System.Drawing.Point(176, 40)
        Me.btnGift.Name = "btnGift"
        Me.btnGift.Size = New System.Drawing.Size(74, 24)
        Me.btnGift.TabIndex = 2
        Me.btnGift.Text = "Give money"
        'lblInstructions
        '
        Me.lblInstructions.Location = New System.Drawing.Point(12, 98)
        Me.lblInstructions.Name = "lblInstructions"
        Me.lblInstructions.Size = New System.Drawing.Size(238, 34)
        Me.lblInstructions.Text = "To give a territory, choose a nation above and then click one of your territories on the map."
        '
        'gifts
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(262, 140)
        Me.Controls.Add(Me.lblNation)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.lblAmount)
        Me.Controls.Add(Me.udAmount)
        Me.Controls.Add(Me.btnGift)
        Me.Controls.Add(Me.lblInstructions)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "gifts"
        Me.Text = "Gifts"
        Me.TopMost = True
        Me.ResumeLayout(False)
    End Sub

    ' Moves udAmount from buy.rs into the chosen nation's entry in giftsHolder.resourceGifts.
    ' Nothing happens without a chosen nation, and nothing changes if the amount exceeds buy.rs.
    Private Sub btnGift_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGift.Click
        Dim amount As Integer = CInt(udAmount.Value)
        ' SelectedIndex is -1 until a nation is chosen, and a zero amount would move nothing, so
        ' either case returns before touching buy.rs.
        If ComboBox2.SelectedIndex < 0 Or amount = 0 Then
            Return
        End If
        ' Example: with buy.rs at 200, an amount of 250 is refused and both totals stay; 150
        ' leaves 50 and adds 150 to that nation's gift.
        If amount > buy.rs Then
            MsgBox("You only have " & buy.rs & " to give. Nothing was given.")
            Return
        End If
        buy.rs -= amount
        giftsHolder.resourceGifts(ComboBox2.SelectedIndex) += amount
        ' Resetting to zero makes a repeated click stop at the zero check instead of giving the
        ' same amount again.
        udAmount.Value = 0
    End Sub
End Class
