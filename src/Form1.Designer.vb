Namespace amzbios
    <Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Partial Class Form1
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

        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Me.components = New System.ComponentModel.Container()
            Me.PictureBox1 = New System.Windows.Forms.PictureBox()
            Me.Label3 = New System.Windows.Forms.Label()
            Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
            Me.Label1 = New System.Windows.Forms.Label()
            Me.Label2 = New System.Windows.Forms.Label()
            Me.Label4 = New System.Windows.Forms.Label()
            Me.Label5 = New System.Windows.Forms.Label()
            Me.Label6 = New System.Windows.Forms.Label()
            Me.TextBox1 = New System.Windows.Forms.TextBox()
            Me.TextBox2 = New System.Windows.Forms.TextBox()
            Me.TextBox3 = New System.Windows.Forms.TextBox()
            Me.TextBox4 = New System.Windows.Forms.TextBox()
            Me.TextBox5 = New System.Windows.Forms.TextBox()
            CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.SuspendLayout()
            Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
            Me.PictureBox1.Size = New System.Drawing.Size(128, 64)
            Me.Label3.AutoSize = True
            Me.Label3.Location = New System.Drawing.Point(160, 12)
            Me.Timer4.Enabled = True
            Me.Timer4.Interval = 1000
            Me.Label1.AutoSize = True
            Me.Label1.Location = New System.Drawing.Point(12, 100)
            Me.Label1.Text = "Date"
            Me.Label2.AutoSize = True
            Me.Label2.Location = New System.Drawing.Point(12, 140)
            Me.Label2.Text = "Time"
            Me.Label4.AutoSize = True
            Me.Label4.Location = New System.Drawing.Point(12, 180)
            Me.Label4.Text = "Cylinders"
            Me.Label5.AutoSize = True
            Me.Label5.Location = New System.Drawing.Point(12, 220)
            Me.Label5.Text = "Heads"
            Me.Label6.AutoSize = True
            Me.Label6.Location = New System.Drawing.Point(12, 260)
            Me.Label6.Text = "Sectors"
            Me.TextBox1.BackColor = System.Drawing.Color.Silver
            Me.TextBox1.Location = New System.Drawing.Point(160, 100)
            Me.TextBox1.Size = New System.Drawing.Size(160, 26)
            Me.TextBox2.BackColor = System.Drawing.Color.Silver
            Me.TextBox2.Location = New System.Drawing.Point(160, 140)
            Me.TextBox2.Size = New System.Drawing.Size(160, 26)
            Me.TextBox3.BackColor = System.Drawing.Color.Silver
            Me.TextBox3.Location = New System.Drawing.Point(160, 180)
            Me.TextBox3.Size = New System.Drawing.Size(160, 26)
            Me.TextBox4.BackColor = System.Drawing.Color.Silver
            Me.TextBox4.Location = New System.Drawing.Point(160, 220)
            Me.TextBox4.Size = New System.Drawing.Size(160, 26)
            Me.TextBox5.BackColor = System.Drawing.Color.Silver
            Me.TextBox5.Location = New System.Drawing.Point(160, 260)
            Me.TextBox5.Size = New System.Drawing.Size(160, 26)
            Me.BackColor = System.Drawing.Color.Navy
            Me.ClientSize = New System.Drawing.Size(640, 320)
            Me.Controls.Add(Me.PictureBox1)
            Me.Controls.Add(Me.Label3)
            Me.Controls.Add(Me.Label1)
            Me.Controls.Add(Me.TextBox1)
            Me.Controls.Add(Me.Label2)
            Me.Controls.Add(Me.TextBox2)
            Me.Controls.Add(Me.Label4)
            Me.Controls.Add(Me.TextBox3)
            Me.Controls.Add(Me.Label5)
            Me.Controls.Add(Me.TextBox4)
            Me.Controls.Add(Me.Label6)
            Me.Controls.Add(Me.TextBox5)
            Me.Font = New System.Drawing.Font("Courier New", 12.0!)
            Me.ForeColor = System.Drawing.Color.Silver
            Me.Text = "BIOS Setup"
            CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
            Me.ResumeLayout(False)
            Me.PerformLayout()
        End Sub

        Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
        Friend WithEvents Label3 As System.Windows.Forms.Label
        Friend WithEvents Timer4 As System.Windows.Forms.Timer
        Friend WithEvents Label1 As System.Windows.Forms.Label
        Friend WithEvents Label2 As System.Windows.Forms.Label
        Friend WithEvents Label4 As System.Windows.Forms.Label
        Friend WithEvents Label5 As System.Windows.Forms.Label
        Friend WithEvents Label6 As System.Windows.Forms.Label
        Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
        Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
        Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
        Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
        Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    End Class
End Namespace
