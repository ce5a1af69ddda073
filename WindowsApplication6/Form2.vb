''' <summary>
''' Buy land units. btnPurchase charges the order to buy.rs and locks the window; Form1's map
''' click places the order on a city and then unlocks the window and zeroes the counts.
''' </summary>
Public Class Form2
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents lblCalvary As System.Windows.Forms.Label
    Friend WithEvents lblArtillery As System.Windows.Forms.Label
    Friend WithEvents lblGeneral As System.Windows.Forms.Label
    Friend WithEvents lblInfantry As System.Windows.Forms.Label
    Friend WithEvents lblKnight As System.Windows.Forms.Label
    Friend WithEvents lblPort As System.Windows.Forms.Label
    ''' <summary>
    ''' Each count pairs with the price constant of the same unit in btnPurchase_Click; with the
    ''' NumericUpDown default range of 0 to 100, the largest order costs 100 times 39 = 3900, far
    ''' inside Integer.
    ''' </summary>
    Friend WithEvents udCalvary As System.Windows.Forms.NumericUpDown
    Friend WithEvents udArtillery As System.Windows.Forms.NumericUpDown
    Friend WithEvents udGeneral As System.Windows.Forms.NumericUpDown
    Friend WithEvents udInfantry As System.Windows.Forms.NumericUpDown
    Friend WithEvents udKnight As System.Windows.Forms.NumericUpDown
    Friend WithEvents udPort As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnPurchase As System.Windows.Forms.Button

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lblCalvary = New System.Windows.Forms.Label
        Me.lblArtillery = New System.Windows.Forms.Label
        Me.lblGeneral = New System.Windows.Forms.Label
        Me.lblInfantry = New System.Windows.Forms.Label
        Me.lblKnight = New System.Windows.Forms.Label
        Me.lblPort = New System.Windows.Forms.Label
        Me.udCalvary = New System.Windows.Forms.NumericUpDown
        Me.udArtillery = New System.Windows.Forms.NumericUpDown
        Me.udGeneral = New System.Windows.Forms.NumericUpDown
        Me.udInfantry = New System.Windows.Forms.NumericUpDown
        Me.udKnight = New System.Windows.Forms.NumericUpDown
        Me.udPort = New System.Windows.Forms.NumericUpDown
        Me.btnPurchase = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'labels, one row each, 28 pixels apart
        '
        Me.lblCalvary.Location = New System.Drawing.Point(12, 14)
        Me.lblCalvary.Name = "lblCalvary"
        Me.lblCalvary.Size = New System.Drawing.Size(150, 20)
        Me.lblCalvary.Text = "Cavalry (" & buy.calvaryPrice & " each)"
        Me.lblArtillery.Location = New System.Drawing.Point(12, 42)
        Me.lblArtillery.Name = "lblArtillery"
        Me.lblArtillery.Size = New System.Drawing.Size(150, 20)
        Me.lblArtillery.Text = "Artillery (" & buy.artilleryPrice & " each)"
        Me.lblGeneral.Location = New System.Drawing.Point(12, 70)
        Me.lblGeneral.Name = "lblGeneral"
        Me.lblGeneral.Size = New System.Drawing.Size(150, 20)
        Me.lblGeneral.Text = "General (" & buy.generalPrice & " each)"
        Me.lblInfantry.Location = New System.Drawing.Point(12, 98)
        Me.lblInfantry.Name = "lblInfantry"
        Me.lblInfantry.Size = New System.Drawing.Size(150, 20)
        Me.lblInfantry.Text = "Infantry (" & buy.infantryPrice & " each)"
        Me.lblKnight.Location = New System.Drawing.Point(12, 126)
        Me.lblKnight.Name = "lblKnight"
        Me.lblKnight.Size = New System.Drawing.Size(150, 20)
        Me.lblKnight.Text = "Knight (" & buy.knightPrice & " each)"
        Me.lblPort.Location = New System.Drawing.Point(12, 154)
        Me.lblPort.Name = "lblPort"
        Me.lblPort.Size = New System.Drawing.Size(150, 20)
        Me.lblPort.Text = "Port (" & buy.portPrice & " each)"
        '
        'counts
        '
        Me.udCalvary.Location = New System.Drawing.Point(170, 12)
        Me.udCalvary.Name = "udCalvary"
        Me.udCalvary.Size = New System.Drawing.Size(60, 20)
        Me.udCalvary.TabIndex = 0
        Me.udArtillery.Location = New System.Drawing.Point(170, 40)
        Me.udArtillery.Name = "udArtillery"
        Me.udArtillery.Size = New System.Drawing.Size(60, 20)
        Me.udArtillery.TabIndex = 1
        Me.udGeneral.Location = New System.Drawing.Point(170, 68)
        Me.udGeneral.Name = "udGeneral"
        Me.udGeneral.Size = New System.Drawing.Size(60, 20)
        Me.udGeneral.TabIndex = 2
        Me.udInfantry.Location = New System.Drawing.Point(170, 96)
        Me.udInfantry.Name = "udInfantry"
        Me.udInfantry.Size = New System.Drawing.Size(60, 20)
        Me.udInfantry.TabIndex = 3
        Me.udKnight.Location = New System.Drawing.Point(170, 124)
        Me.udKnight.Name = "udKnight"
        Me.udKnight.Size = New System.Drawing.Size(60, 20)
        Me.udKnight.TabIndex = 4
        Me.udPort.Location = New System.Drawing.Point(170, 152)
        Me.udPort.Name = "udPort"
        Me.udPort.Size = New System.Drawing.Size(60, 20)
        Me.udPort.TabIndex = 5
        'btnPurchase
        '
        Me.btnPurchase.Location = New System.Drawing.Point(80, 214)
        Me.btnPurchase.Name = "btnPurchase"
        Me.btnPurchase.Size = New System.Drawing.Size(90, 26)
        Me.btnPurchase.TabIndex = 6
        Me.btnPurchase.Text = "Purchase"
        '
        'Form2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(244, 252)
        Me.Controls.Add(Me.lblCalvary)
        Me.Controls.Add(Me.lblArtillery)
        Me.Controls.Add(Me.lblGeneral)
        Me.Controls.Add(Me.lblInfantry)
        Me.Controls.Add(Me.lblKnight)
        Me.Controls.Add(Me.lblPort)
        Me.Controls.Add(Me.udCalvary)
        Me.Controls.Add(Me.udArtillery)
        Me.Controls.Add(Me.udGeneral)
        Me.Controls.Add(Me.udInfantry)
        Me.Controls.Add(Me.udKnight)
        Me.Controls.Add(Me.udPort)
        Me.Controls.Add(Me.btnPurchase)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Form2"
        Me.Text = "Buy Land Units"
        Me.TopMost = True
        Me.ResumeLayout(False)
    End Sub

    ' Charges the order and locks the counts until Form1 places it. An empty order, or one
    ' costing more than buy.rs, changes nothing.
    Private Sub btnPurchase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPurchase.Click
        ' Sums count times unit price over all six rows; for example, 2 cavalry and 3 infantry
        ' give 2*5 + 3*3 = 19.
        Dim total As Integer = CInt(udCalvary.Value) * buy.calvaryPrice + CInt(udArtillery.Value) * buy.artilleryPrice _
            + CInt(udGeneral.Value) * buy.generalPrice + CInt(udInfantry.Value) * buy.infantryPrice _
            + CInt(udKnight.Value) * buy.knightPrice + CInt(udPort.Value) * buy.portPrice
        ' A zero total means no count was raised; returning leaves the window unlocked.
        If total = 0 Then
            Return
        End If
        ' A total equal to buy.rs passes: with rs 19 and total 19, rs ends at 0.
        If total > buy.rs Then
            MsgBox("This purchase costs " & total & " but you only have " & buy.rs & ". Nothing was bought.")
            Return
        End If
        buy.rs -= total
        ' Freezing the button and every count keeps the order at what was just paid and blocks a
        ' second charge before placement.
        btnPurchase.Enabled = False
        udCalvary.Enabled = False
        udArtillery.Enabled = False
        udGeneral.Enabled = False
        udInfantry.Enabled = False
        udKnight.Enabled = False
        udPort.Enabled = False
    End Sub
End Class
