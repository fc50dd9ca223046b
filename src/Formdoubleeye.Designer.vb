<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Formdoubleeye
    Inherits System.Windows.Forms.Form

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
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

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Formdoubleeye))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TxtBxr = New System.Windows.Forms.TextBox()
        Me.TxtBxc = New System.Windows.Forms.TextBox()
        Me.TxtBxa = New System.Windows.Forms.TextBox()
        Me.TxtBxb = New System.Windows.Forms.TextBox()
        Me.Btnrun = New System.Windows.Forms.Button()
        Me.Tlstrp1 = New dino__6.tlstrp()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox1.Image = My.Resources.Resources.e
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(260, 241)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(90, 426)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(182, 12)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "http://blog.example/owner"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.TxtBxc)
        Me.GroupBox1.Controls.Add(Me.TxtBxa)
        Me.GroupBox1.Controls.Add(Me.TxtBxb)
        Me.GroupBox1.Controls.Add(Me.Btnrun)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 259)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(260, 164)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(13, 77)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(12, 12)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "c"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(13, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(12, 12)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "b"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(12, 12)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "a"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TxtBxr)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 103)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(248, 55)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        '
        'TxtBxr
        '
        Me.TxtBxr.Location = New System.Drawing.Point(25, 20)
        Me.TxtBxr.Name = "TxtBxr"
        Me.TxtBxr.ReadOnly = True
        Me.TxtBxr.Size = New System.Drawing.Size(100, 21)
        Me.TxtBxr.TabIndex = 1
        '
        'TxtBxc
        '
        Me.TxtBxc.Location = New System.Drawing.Point(31, 74)
        Me.TxtBxc.Name = "TxtBxc"
        Me.TxtBxc.Size = New System.Drawing.Size(100, 21)
        Me.TxtBxc.TabIndex = 4
        '
        'TxtBxa
        '
        Me.TxtBxa.Location = New System.Drawing.Point(31, 20)
        Me.TxtBxa.Name = "TxtBxa"
        Me.TxtBxa.Size = New System.Drawing.Size(100, 21)
        Me.TxtBxa.TabIndex = 3
        '
        'TxtBxb
        '
        Me.TxtBxb.Location = New System.Drawing.Point(31, 47)
        Me.TxtBxb.Name = "TxtBxb"
        Me.TxtBxb.Size = New System.Drawing.Size(100, 21)
        Me.TxtBxb.TabIndex = 2
        '
        'Btnrun
        '
        Me.Btnrun.Location = New System.Drawing.Point(137, 72)
        Me.Btnrun.Name = "Btnrun"
        Me.Btnrun.Size = New System.Drawing.Size(75, 23)
        Me.Btnrun.TabIndex = 0
        Me.Btnrun.Text = "확인"
        Me.Btnrun.UseVisualStyleBackColor = True
        '
        'Tlstrp1
        '
        Me.Tlstrp1.AutoSize = True
        Me.Tlstrp1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tlstrp1.Location = New System.Drawing.Point(0, 0)
        Me.Tlstrp1.Name = "Tlstrp1"
        Me.Tlstrp1.Size = New System.Drawing.Size(284, 25)
        Me.Tlstrp1.TabIndex = 4
        '
        'Formdoubleeye
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 445)
        Me.Controls.Add(Me.Tlstrp1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Formdoubleeye"
        Me.Text = "양안시야"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TxtBxr As System.Windows.Forms.TextBox
    Friend WithEvents Btnrun As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TxtBxc As System.Windows.Forms.TextBox
    Friend WithEvents TxtBxa As System.Windows.Forms.TextBox
    Friend WithEvents TxtBxb As System.Windows.Forms.TextBox
    Friend WithEvents Tlstrp1 As dino__6.tlstrp
End Class
