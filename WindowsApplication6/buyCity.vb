''' <summary>
''' Build a City window: shows the player's money; Form1's map click does the work and updates Label4.
''' </summary>
Public Class buyCity
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblInstructions As System.Windows.Forms.Label

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblInstructions = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(236, 20)
        Me.Label4.TabIndex = 0
        '
        'lblInstructions
        '
        Me.lblInstructions.Location = New System.Drawing.Point(12, 38)
        Me.lblInstructions.Name = "lblInstructions"
        Me.lblInstructions.Size = New System.Drawing.Size(236, 48)
        Me.lblInstructions.TabIndex = 1
        Me.lblInstructions.Text = "Click an incorporated territory of yours with 3 or more resources and no city to build a city there. A city costs 10 per resource."
        '
        'buyCity
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(260, 96)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblInstructions)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "buyCity"
        Me.Text = "Build a City"
        Me.TopMost = True
        Me.ResumeLayout(False)
    End Sub

    ''' <summary>
    ''' Load runs only before the first showing, so the label holds buy.rs from that moment; hiding
    ''' and reshowing the window does not refresh it.
    ''' </summary>
    Private Sub buyCity_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label4.Text = "Current Resources: " & buy.rs
    End Sub
End Class
