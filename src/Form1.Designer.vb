<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.Tlstrp1 = New dino__6.tlstrp()
        Me.SuspendLayout()
        '
        'Tlstrp1
        '
        Me.Tlstrp1.AutoSize = True
        Me.Tlstrp1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tlstrp1.Location = New System.Drawing.Point(0, 0)
        Me.Tlstrp1.Name = "Tlstrp1"
        Me.Tlstrp1.Size = New System.Drawing.Size(284, 25)
        Me.Tlstrp1.TabIndex = 0
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 262)
        Me.Controls.Add(Me.Tlstrp1)
        Me.Name = "Form1"
        Me.Text = "시작화면"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Tlstrp1 As dino__6.tlstrp
End Class
