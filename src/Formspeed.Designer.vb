<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Formspeed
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtBxa = New System.Windows.Forms.TextBox()
        Me.TxtBxb = New System.Windows.Forms.TextBox()
        Me.Btnrun = New System.Windows.Forms.Button()
        Me.TxtBxr = New System.Windows.Forms.TextBox()
        Me.Tlstrp1 = New dino__6.tlstrp()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 43)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "보폭 (m)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "엉덩이 높이 (m)"
        '
        'TxtBxa
        '
        Me.TxtBxa.Location = New System.Drawing.Point(130, 40)
        Me.TxtBxa.Name = "TxtBxa"
        Me.TxtBxa.TabIndex = 0
        '
        'TxtBxb
        '
        Me.TxtBxb.Location = New System.Drawing.Point(130, 67)
        Me.TxtBxb.Name = "TxtBxb"
        Me.TxtBxb.TabIndex = 1
        '
        'Btnrun
        '
        Me.Btnrun.Location = New System.Drawing.Point(130, 94)
        Me.Btnrun.Name = "Btnrun"
        Me.Btnrun.TabIndex = 2
        Me.Btnrun.Text = "확인"
        Me.Btnrun.UseVisualStyleBackColor = True
        '
        'TxtBxr
        '
        Me.TxtBxr.Location = New System.Drawing.Point(130, 123)
        Me.TxtBxr.Name = "TxtBxr"
        Me.TxtBxr.ReadOnly = True
        Me.TxtBxr.TabIndex = 3
        '
        'Tlstrp1
        '
        Me.Tlstrp1.AutoSize = True
        Me.Tlstrp1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tlstrp1.Name = "Tlstrp1"
        Me.Tlstrp1.TabIndex = 4
        '
        'Formspeed
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 160)
        Me.Controls.Add(Me.Tlstrp1)
        Me.Controls.Add(Me.TxtBxr)
        Me.Controls.Add(Me.Btnrun)
        Me.Controls.Add(Me.TxtBxb)
        Me.Controls.Add(Me.TxtBxa)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Formspeed"
        Me.Text = "속도"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtBxa As System.Windows.Forms.TextBox
    Friend WithEvents TxtBxb As System.Windows.Forms.TextBox
    Friend WithEvents Btnrun As System.Windows.Forms.Button
    Friend WithEvents TxtBxr As System.Windows.Forms.TextBox
    Friend WithEvents Tlstrp1 As dino__6.tlstrp
End Class
