<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class hi_scores
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(hi_scores))
        Me.secLabel10 = New System.Windows.Forms.Label
        Me.playerLabel10 = New System.Windows.Forms.Label
        Me.secLabel9 = New System.Windows.Forms.Label
        Me.playerLabel9 = New System.Windows.Forms.Label
        Me.secLabel8 = New System.Windows.Forms.Label
        Me.playerLabel8 = New System.Windows.Forms.Label
        Me.secLabel7 = New System.Windows.Forms.Label
        Me.playerLabel7 = New System.Windows.Forms.Label
        Me.secLabel6 = New System.Windows.Forms.Label
        Me.playerLabel6 = New System.Windows.Forms.Label
        Me.secLabel5 = New System.Windows.Forms.Label
        Me.playerLabel5 = New System.Windows.Forms.Label
        Me.secLabel4 = New System.Windows.Forms.Label
        Me.playerLabel4 = New System.Windows.Forms.Label
        Me.secLabel3 = New System.Windows.Forms.Label
        Me.secLabel2 = New System.Windows.Forms.Label
        Me.secLabel1 = New System.Windows.Forms.Label
        Me.playerLabel3 = New System.Windows.Forms.Label
        Me.playerLabel2 = New System.Windows.Forms.Label
        Me.playerLabel1 = New System.Windows.Forms.Label
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.SuspendLayout()
        '
        'secLabel10
        '
        Me.secLabel10.Font = New System.Drawing.Font("Comic Sans MS", 10.0!, System.Drawing.FontStyle.Bold)
        Me.secLabel10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.secLabel10.Location = New System.Drawing.Point(174, 279)
        Me.secLabel10.Name = "secLabel10"
        Me.secLabel10.Size = New System.Drawing.Size(20, 20)
        Me.secLabel10.Text = "s"
        '
        'playerLabel10
        '
        Me.playerLabel10.Font = New System.Drawing.Font("Comic Sans MS", 10.0!, System.Drawing.FontStyle.Bold)
        Me.playerLabel10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.playerLabel10.Location = New System.Drawing.Point(12, 279)
        Me.playerLabel10.Name = "playerLabel10"
        Me.playerLabel10.Size = New System.Drawing.Size(125, 20)
        Me.playerLabel10.Text = "player"
        '
        'secLabel9
        '
        Me.secLabel9.Font = New System.Drawing.Font("Comic Sans MS", 10.0!, System.Drawing.FontStyle.Bold)
        Me.secLabel9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.secLabel9.Location = New System.Drawing.Point(174, 253)
        Me.secLabel9.Name = "secLabel9"
        Me.secLabel9.Size = New System.Drawing.Size(20, 20)
        Me.secLabel9.Text = "s"
        '
        'playerLabel9
        '
        Me.playerLabel9.Font = New System.Drawing.Font("Comic Sans MS", 10.0!, System.Drawing.FontStyle.Bold)
        Me.playerLabel9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.playerLabel9.Location = New System.Drawing.Point(12, 253)
        Me.playerLabel9.Name = "playerLabel9"
        Me.playerLabel9.Size = New System.Drawing.Size(125, 20)
        Me.playerLabel9.Text = "player"
        '
        'secLabel8
        '
        Me.secLabel8.Font = New System.Drawing.Font("Comic Sans MS", 10.0!, System.Drawing.FontStyle.Bold)
        Me.secLabel8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.secLabel8.Location = New System.Drawing.Point(174, 227)
        Me.secLabel8.Name = "secLabel8"
        Me.secLabel8.Size = New System.Drawing.Size(20, 20)
        Me.secLabel8.Text = "s"
        '
        'playerLabel8
        '
        Me.playerLabel8.Font = New System.Drawing.Font("Comic Sans MS", 10.0!, System.Drawing.FontStyle.Bold)
        Me.playerLabel8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.playerLabel8.Location = New System.Drawing.Point(12, 227)
        Me.playerLabel8.Name = "playerLabel8"
        Me.playerLabel8.Size = New System.Drawing.Size(125, 20)
        Me.playerLabel8.Text = "player"
        '
        'secLabel7
        '
        Me.secLabel7.Font = New System.Drawing.Font("Comic Sans MS", 10.0!, System.Drawing.FontStyle.Bold)
        Me.secLabel7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.secLabel7.Location = New System.Drawing.Point(174, 203)
        Me.secLabel7.Name = "secLabel7"
        Me.secLabel7.Size = New System.Drawing.Size(20, 20)
        Me.secLabel7.Text = "s"
        '
        'playerLabel7
        '
        Me.playerLabel7.Font = New System.Drawing.Font("Comic Sans MS", 10.0!, System.Drawing.FontStyle.Bold)
        Me.playerLabel7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.playerLabel7.Location = New System.Drawing.Point(12, 203)
        Me.playerLabel7.Name = "playerLabel7"
        Me.playerLabel7.Size = New System.Drawing.Size(125, 20)
        Me.playerLabel7.Text = "player"
        '
        'secLabel6
        '
        Me.secLabel6.Font = New System.Drawing.Font("Comic Sans MS", 10.0!, System.Drawing.FontStyle.Bold)
        Me.secLabel6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.secLabel6.Location = New System.Drawing.Point(174, 179)
        Me.secLabel6.Name = "secLabel6"
        Me.secLabel6.Size = New System.Drawing.Size(20, 20)
        Me.secLabel6.Text = "s"
        '
        'playerLabel6
        '
        Me.playerLabel6.Font = New System.Drawing.Font("Comic Sans MS", 10.0!, System.Drawing.FontStyle.Bold)
        Me.playerLabel6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.playerLabel6.Location = New System.Drawing.Point(12, 179)
        Me.playerLabel6.Name = "playerLabel6"
        Me.playerLabel6.Size = New System.Drawing.Size(125, 20)
        Me.playerLabel6.Text = "player"
        '
        'secLabel5
        '
        Me.secLabel5.Font = New System.Drawing.Font("Comic Sans MS", 10.0!, System.Drawing.FontStyle.Bold)
        Me.secLabel5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.secLabel5.Location = New System.Drawing.Point(174, 155)
        Me.secLabel5.Name = "secLabel5"
        Me.secLabel5.Size = New System.Drawing.Size(20, 20)
        Me.secLabel5.Text = "s"
        '
        'playerLabel5
        '
        Me.playerLabel5.Font = New System.Drawing.Font("Comic Sans MS", 10.0!, System.Drawing.FontStyle.Bold)
        Me.playerLabel5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.playerLabel5.Location = New System.Drawing.Point(12, 155)
        Me.playerLabel5.Name = "playerLabel5"
        Me.playerLabel5.Size = New System.Drawing.Size(125, 20)
        Me.playerLabel5.Text = "player"
        '
        'secLabel4
        '
        Me.secLabel4.Font = New System.Drawing.Font("Comic Sans MS", 10.0!, System.Drawing.FontStyle.Bold)
        Me.secLabel4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.secLabel4.Location = New System.Drawing.Point(174, 131)
        Me.secLabel4.Name = "secLabel4"
        Me.secLabel4.Size = New System.Drawing.Size(20, 20)
        Me.secLabel4.Text = "s"
        '
        'playerLabel4
        '
        Me.playerLabel4.Font = New System.Drawing.Font("Comic Sans MS", 10.0!, System.Drawing.FontStyle.Bold)
        Me.playerLabel4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.playerLabel4.Location = New System.Drawing.Point(12, 131)
        Me.playerLabel4.Name = "playerLabel4"
        Me.playerLabel4.Size = New System.Drawing.Size(125, 20)
        Me.playerLabel4.Text = "player"
        '
        'secLabel3
        '
        Me.secLabel3.Font = New System.Drawing.Font("Comic Sans MS", 10.0!, System.Drawing.FontStyle.Bold)
        Me.secLabel3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.secLabel3.Location = New System.Drawing.Point(174, 107)
        Me.secLabel3.Name = "secLabel3"
        Me.secLabel3.Size = New System.Drawing.Size(20, 20)
        Me.secLabel3.Text = "s"
        '
        'secLabel2
        '
        Me.secLabel2.Font = New System.Drawing.Font("Comic Sans MS", 10.0!, System.Drawing.FontStyle.Bold)
        Me.secLabel2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.secLabel2.Location = New System.Drawing.Point(174, 87)
        Me.secLabel2.Name = "secLabel2"
        Me.secLabel2.Size = New System.Drawing.Size(20, 20)
        Me.secLabel2.Text = "s"
        '
        'secLabel1
        '
        Me.secLabel1.Font = New System.Drawing.Font("Comic Sans MS", 10.0!, System.Drawing.FontStyle.Bold)
        Me.secLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.secLabel1.Location = New System.Drawing.Point(174, 65)
        Me.secLabel1.Name = "secLabel1"
        Me.secLabel1.Size = New System.Drawing.Size(20, 20)
        Me.secLabel1.Text = "s"
        '
        'playerLabel3
        '
        Me.playerLabel3.Font = New System.Drawing.Font("Comic Sans MS", 10.0!, System.Drawing.FontStyle.Bold)
        Me.playerLabel3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.playerLabel3.Location = New System.Drawing.Point(12, 107)
        Me.playerLabel3.Name = "playerLabel3"
        Me.playerLabel3.Size = New System.Drawing.Size(125, 20)
        Me.playerLabel3.Text = "player"
        '
        'playerLabel2
        '
        Me.playerLabel2.Font = New System.Drawing.Font("Comic Sans MS", 10.0!, System.Drawing.FontStyle.Bold)
        Me.playerLabel2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.playerLabel2.Location = New System.Drawing.Point(12, 87)
        Me.playerLabel2.Name = "playerLabel2"
        Me.playerLabel2.Size = New System.Drawing.Size(125, 20)
        Me.playerLabel2.Text = "player"
        '
        'playerLabel1
        '
        Me.playerLabel1.Font = New System.Drawing.Font("Comic Sans MS", 10.0!, System.Drawing.FontStyle.Bold)
        Me.playerLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.playerLabel1.Location = New System.Drawing.Point(12, 65)
        Me.playerLabel1.Name = "playerLabel1"
        Me.playerLabel1.Size = New System.Drawing.Size(125, 20)
        Me.playerLabel1.Text = "player"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(158, 37)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(64, 27)
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(3, 35)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(78, 27)
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(69, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(124, 35)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(0, 302)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(34, 18)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'hi_scores
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(240, 320)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.secLabel10)
        Me.Controls.Add(Me.playerLabel10)
        Me.Controls.Add(Me.secLabel9)
        Me.Controls.Add(Me.playerLabel9)
        Me.Controls.Add(Me.secLabel8)
        Me.Controls.Add(Me.playerLabel8)
        Me.Controls.Add(Me.secLabel7)
        Me.Controls.Add(Me.playerLabel7)
        Me.Controls.Add(Me.secLabel6)
        Me.Controls.Add(Me.playerLabel6)
        Me.Controls.Add(Me.secLabel5)
        Me.Controls.Add(Me.playerLabel5)
        Me.Controls.Add(Me.secLabel4)
        Me.Controls.Add(Me.playerLabel4)
        Me.Controls.Add(Me.secLabel3)
        Me.Controls.Add(Me.secLabel2)
        Me.Controls.Add(Me.secLabel1)
        Me.Controls.Add(Me.playerLabel3)
        Me.Controls.Add(Me.playerLabel2)
        Me.Controls.Add(Me.playerLabel1)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "hi_scores"
        Me.Text = "Chain Reaction"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents secLabel10 As System.Windows.Forms.Label
    Friend WithEvents playerLabel10 As System.Windows.Forms.Label
    Friend WithEvents secLabel9 As System.Windows.Forms.Label
    Friend WithEvents playerLabel9 As System.Windows.Forms.Label
    Friend WithEvents secLabel8 As System.Windows.Forms.Label
    Friend WithEvents playerLabel8 As System.Windows.Forms.Label
    Friend WithEvents secLabel7 As System.Windows.Forms.Label
    Friend WithEvents playerLabel7 As System.Windows.Forms.Label
    Friend WithEvents secLabel6 As System.Windows.Forms.Label
    Friend WithEvents playerLabel6 As System.Windows.Forms.Label
    Friend WithEvents secLabel5 As System.Windows.Forms.Label
    Friend WithEvents playerLabel5 As System.Windows.Forms.Label
    Friend WithEvents secLabel4 As System.Windows.Forms.Label
    Friend WithEvents playerLabel4 As System.Windows.Forms.Label
    Friend WithEvents secLabel3 As System.Windows.Forms.Label
    Friend WithEvents secLabel2 As System.Windows.Forms.Label
    Friend WithEvents secLabel1 As System.Windows.Forms.Label
    Friend WithEvents playerLabel3 As System.Windows.Forms.Label
    Friend WithEvents playerLabel2 As System.Windows.Forms.Label
    Friend WithEvents playerLabel1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
End Class
