''' <summary>
''' Economic Development window: shows the player's money; Form1's map click does the work and updates Label3.
''' </summary>
Public Class econDev
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblInstructions As System.Windows.Forms.Label

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblInstructions = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(236, 20)
        Me.Label3.TabIndex = 0
        '
        'lblInstructions
        '
        Me.lblInstructions.Location = New System.Drawing.Point(12, 38)
        Me.lblInstructions.Name = "lblInstructions"
        Me.lblInstructions.Size = New System.Drawing.Size(236, 48)
        Me.lblInstructions.TabIndex = 1
        Me.lblInstructions.Text = "Click an incorporated territory of yours to develop its economy. It costs 10 plus 5 per resource."
        '
        'econDev
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(260, 96)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblInstructions)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "econDev"
        Me.Text = "Economic Development"
        Me.TopMost = True
        Me.ResumeLayout(False)
    End Sub

    ''' <summary>
    ''' The money is read only when the window first loads; later spending changes buy.rs but not
    ''' this text unless other code sets Label3.
    ''' </summary>
    Private Sub econDev_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label3.Text = "Current Resources: " & buy.rs
    End Sub
End Class
