<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class tlstrp
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(tlstrp))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.gohome = New System.Windows.Forms.ToolStripSplitButton()
        Me.홈ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSplitmainButton1 = New System.Windows.Forms.ToolStripSplitButton()
        Me.ToolStripspeed = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripsize = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripbiteforce = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripdoubleeye = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSplitButton1 = New System.Windows.Forms.ToolStripSplitButton()
        Me.ToolStripage = New System.Windows.Forms.ToolStripMenuItem()
        Me.TlStpBtnexit = New System.Windows.Forms.ToolStripButton()
        Me.fn = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.gohome, Me.ToolStripSplitmainButton1, Me.ToolStripSplitButton1, Me.TlStpBtnexit, Me.fn})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(264, 25)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'gohome
        '
        Me.gohome.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.gohome.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.홈ToolStripMenuItem})
        Me.gohome.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.gohome.Name = "gohome"
        Me.gohome.Size = New System.Drawing.Size(71, 22)
        Me.gohome.Text = "시작화면"
        '
        '홈ToolStripMenuItem
        '
        Me.홈ToolStripMenuItem.Name = "홈ToolStripMenuItem"
        Me.홈ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.H), System.Windows.Forms.Keys)
        Me.홈ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.홈ToolStripMenuItem.Text = "홈"
        '
        'ToolStripSplitmainButton1
        '
        Me.ToolStripSplitmainButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripSplitmainButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripspeed, Me.ToolStripsize, Me.ToolStripbiteforce, Me.ToolStripdoubleeye})
        Me.ToolStripSplitmainButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitmainButton1.Name = "ToolStripSplitmainButton1"
        Me.ToolStripSplitmainButton1.Size = New System.Drawing.Size(59, 22)
        Me.ToolStripSplitmainButton1.Text = "계산기"
        '
        'ToolStripspeed
        '
        Me.ToolStripspeed.Name = "ToolStripspeed"
        Me.ToolStripspeed.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.ToolStripspeed.Size = New System.Drawing.Size(165, 22)
        Me.ToolStripspeed.Text = "속도"
        '
        'ToolStripsize
        '
        Me.ToolStripsize.Name = "ToolStripsize"
        Me.ToolStripsize.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.I), System.Windows.Forms.Keys)
        Me.ToolStripsize.Size = New System.Drawing.Size(165, 22)
        Me.ToolStripsize.Text = "크기"
        '
        'ToolStripbiteforce
        '
        Me.ToolStripbiteforce.Name = "ToolStripbiteforce"
        Me.ToolStripbiteforce.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.ToolStripbiteforce.Size = New System.Drawing.Size(165, 22)
        Me.ToolStripbiteforce.Text = "치악력"
        '
        'ToolStripdoubleeye
        '
        Me.ToolStripdoubleeye.Name = "ToolStripdoubleeye"
        Me.ToolStripdoubleeye.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.ToolStripdoubleeye.Size = New System.Drawing.Size(165, 22)
        Me.ToolStripdoubleeye.Text = "양안시야"
        '
        'ToolStripSplitButton1
        '
        Me.ToolStripSplitButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripSplitButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripage})
        Me.ToolStripSplitButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButton1.Name = "ToolStripSplitButton1"
        Me.ToolStripSplitButton1.Size = New System.Drawing.Size(47, 22)
        Me.ToolStripSplitButton1.Text = "사전"
        '
        'ToolStripage
        '
        Me.ToolStripage.Name = "ToolStripage"
        Me.ToolStripage.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.ToolStripage.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripage.Text = "시대별"
        '
        'TlStpBtnexit
        '
        Me.TlStpBtnexit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TlStpBtnexit.Image = CType(resources.GetObject("TlStpBtnexit.Image"), System.Drawing.Image)
        Me.TlStpBtnexit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TlStpBtnexit.Name = "TlStpBtnexit"
        Me.TlStpBtnexit.Size = New System.Drawing.Size(35, 22)
        Me.TlStpBtnexit.Text = "종료"
        '
        'fn
        '
        Me.fn.Name = "fn"
        Me.fn.Size = New System.Drawing.Size(0, 22)
        Me.fn.Visible = False
        '
        'tlstrp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "tlstrp"
        Me.Size = New System.Drawing.Size(264, 28)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents gohome As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents 홈ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSplitmainButton1 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents ToolStripspeed As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripsize As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripbiteforce As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripdoubleeye As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSplitButton1 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents ToolStripage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TlStpBtnexit As System.Windows.Forms.ToolStripButton
    Friend WithEvents fn As System.Windows.Forms.ToolStripLabel

End Class
