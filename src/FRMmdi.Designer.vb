<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRMmdi
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TextInA As System.Windows.Forms.TextBox

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.TextInA = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'TextInA
        '
        Me.TextInA.Name = "TextInA"
        Me.TextInA.Visible = False
        '
        'FRMmdi
        '
        Me.ClientSize = New System.Drawing.Size(1600, 700)
        Me.Controls.Add(Me.TextInA)
        Me.IsMdiContainer = True
        Me.Name = "FRMmdi"
        Me.Text = "TempScan Control Software"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
