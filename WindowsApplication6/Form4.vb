''' <summary>
''' Buy ships. btnPurchase charges the order to buy.rs and locks the window; Form1's map click
''' places the ships in a sea zone next to one of the player's ports and then unlocks the window.
''' </summary>
Public Class Form4
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents lblSOL As System.Windows.Forms.Label
    Friend WithEvents lblFrigate As System.Windows.Forms.Label
    Friend WithEvents lblMerchantmen As System.Windows.Forms.Label
    ''' <summary>
    ''' Each count pairs with the same ship's price constant below; at the default range of 0 to
    ''' 100, an order costs at most 100 times 26 = 2600.
    ''' </summary>
    Friend WithEvents udSOL As System.Windows.Forms.NumericUpDown
    Friend WithEvents udFrigate As System.Windows.Forms.NumericUpDown
    Friend WithEvents udMerchantmen As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnPurchase As System.Windows.Forms.Button

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lblSOL = New System.Windows.Forms.Label
        Me.lblFrigate = New System.Windows.Forms.Label
        Me.lblMerchantmen = New System.Windows.Forms.Label
        Me.udSOL = New System.Windows.Forms.NumericUpDown
        Me.udFrigate = New System.Windows.Forms.NumericUpDown
        Me.udMerchantmen = New System.Windows.Forms.NumericUpDown
        Me.btnPurchase = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'labels
        '
        Me.lblSOL.Location = New System.Drawing.Point(12, 14)
        Me.lblSOL.Name = "lblSOL"
        Me.lblSOL.Size = New System.Drawing.Size(170, 20)
        Me.lblSOL.Text = "Ship of the line (" & buy.shipofthelinePrice & " each)"
        Me.lblFrigate.Location = New System.Drawing.Point(12, 42)
        Me.lblFrigate.Name = "lblFrigate"
        Me.lblFrigate.Size = New System.Drawing.Size(170, 20)
        Me.lblFrigate.Text = "Frigate (" & buy.frigatePrice & " each)"
        Me.lblMerchantmen.Location = New System.Drawing.Point(12, 70)
        Me.lblMerchantmen.Name = "lblMerchantmen"
        Me.lblMerchantmen.Size = New System.Drawing.Size(170, 20)
        Me.lblMerchantmen.Text = "Merchantmen (" & buy.merchantmenPrice & " each)"
        '
        'counts
        '
        Me.udSOL.Location = New System.Drawing.Point(190, 12)
        Me.udSOL.Name = "udSOL"
        Me.udSOL.Size = New System.Drawing.Size(60, 20)
        Me.udSOL.TabIndex = 0
        Me.udFrigate.Location = New System.Drawing.Point(190, 40)
        Me.udFrigate.Name = "udFrigate"
        Me.udFrigate.Size = New System.Drawing.Size(60, 20)
        Me.udFrigate.TabIndex = 1
        Me.udMerchantmen.Location = New System.Drawing.Point(190, 68)
        Me.udMerchantmen.Name = "udMerchantmen"
        Me.udMerchantmen.Size = New System.Drawing.Size(60, 20)
        Me.udMerchantmen.TabIndex = 2
        '
        'btnPurchase
        '
        Me.btnPurchase.Location = New System.Drawing.Point(90, 130)
        Me.btnPurchase.Name = "btnPurchase"
        Me.btnPurchase.Size = New System.Drawing.Size(90, 26)
        Me.btnPurchase.TabIndex = 3
        Me.btnPurchase.Text = "Purchase"
        '
        'Form4
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(264, 168)
        Me.Controls.Add(Me.lblSOL)
        Me.Controls.Add(Me.lblFrigate)
        Me.Controls.Add(Me.lblMerchantmen)
        Me.Controls.Add(Me.udSOL)
        Me.Controls.Add(Me.udFrigate)
        Me.Controls.Add(Me.udMerchantmen)
        Me.Controls.Add(Me.btnPurchase)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Form4"
        Me.Text = "Buy Ships"
        Me.TopMost = True
        Me.ResumeLayout(False)
    End Sub

    ' Charges the order and locks the counts until Form1 places it. An empty order, or one
    ' costing more than buy.rs, changes nothing.
    Private Sub btnPurchase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPurchase.Click
        ' For example, 1 ship of the line and 2 frigates give 12 + 2*8 = 28.
        Dim total As Integer = CInt(udSOL.Value) * buy.shipofthelinePrice + CInt(udFrigate.Value) * buy.frigatePrice _
            + CInt(udMerchantmen.Value) * buy.merchantmenPrice
        If total = 0 Then
            Return
        End If
        ' A total equal to buy.rs passes and leaves rs at 0.
        If total > buy.rs Then
            MsgBox("This purchase costs " & total & " but you only have " & buy.rs & ". Nothing was bought.")
            Return
        End If
        buy.rs -= total
        ' Locking every control fixes the order at what was paid until it is placed.
        btnPurchase.Enabled = False
        udSOL.Enabled = False
        udFrigate.Enabled = False
        udMerchantmen.Enabled = False
    End Sub
End Class
