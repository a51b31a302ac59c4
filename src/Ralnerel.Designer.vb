<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ralnerel
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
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

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Ralnerel))
        Me.BackButton = New System.Windows.Forms.PictureBox()
        Me.Title = New System.Windows.Forms.PictureBox()
        Me.Message1 = New System.Windows.Forms.PictureBox()
        Me.Language1 = New System.Windows.Forms.PictureBox()
        Me.Language2 = New System.Windows.Forms.PictureBox()
        Me.Language3 = New System.Windows.Forms.PictureBox()
        Me.Fun1 = New System.Windows.Forms.PictureBox()
        Me.Fun2 = New System.Windows.Forms.PictureBox()
        Me.Fun3 = New System.Windows.Forms.PictureBox()
        Me.Fun4 = New System.Windows.Forms.PictureBox()
        Me.Fun5 = New System.Windows.Forms.PictureBox()
        Me.Product2 = New System.Windows.Forms.PictureBox()
        Me.Product1 = New System.Windows.Forms.PictureBox()
        CType(Me.BackButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Title, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Message1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Language1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Language2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Language3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fun1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fun2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fun3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fun4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fun5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Product2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Product1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BackButton
        '
        Me.BackButton.BackColor = System.Drawing.Color.Transparent
        Me.BackButton.Image = My.Resources.back
        Me.BackButton.Location = New System.Drawing.Point(594, 434)
        Me.BackButton.Name = "BackButton"
        Me.BackButton.Size = New System.Drawing.Size(34, 34)
        Me.BackButton.TabIndex = 17
        Me.BackButton.TabStop = False
        Me.BackButton.Visible = False
        '
        'Title
        '
        Me.Title.BackColor = System.Drawing.Color.Transparent
        Me.Title.Image = My.Resources.Title
        Me.Title.Location = New System.Drawing.Point(37, 94)
        Me.Title.Name = "Title"
        Me.Title.Size = New System.Drawing.Size(591, 58)
        Me.Title.TabIndex = 21
        Me.Title.TabStop = False
        '
        'Message1
        '
        Me.Message1.BackColor = System.Drawing.Color.Transparent
        Me.Message1.Image = My.Resources.Mes1
        Me.Message1.Location = New System.Drawing.Point(71, 189)
        Me.Message1.Name = "Message1"
        Me.Message1.Size = New System.Drawing.Size(498, 58)
        Me.Message1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Message1.TabIndex = 22
        Me.Message1.TabStop = False
        '
        'Language1
        '
        Me.Language1.BackColor = System.Drawing.Color.Transparent
        Me.Language1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Language1.Image = My.Resources.English
        Me.Language1.Location = New System.Drawing.Point(258, 273)
        Me.Language1.Name = "Language1"
        Me.Language1.Size = New System.Drawing.Size(124, 40)
        Me.Language1.TabIndex = 23
        Me.Language1.TabStop = False
        '
        'Language2
        '
        Me.Language2.BackColor = System.Drawing.Color.Transparent
        Me.Language2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Language2.Image = My.Resources.Trad_Chinese
        Me.Language2.Location = New System.Drawing.Point(247, 330)
        Me.Language2.Name = "Language2"
        Me.Language2.Size = New System.Drawing.Size(147, 40)
        Me.Language2.TabIndex = 24
        Me.Language2.TabStop = False
        '
        'Language3
        '
        Me.Language3.BackColor = System.Drawing.Color.Transparent
        Me.Language3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Language3.Image = My.Resources.Simp_Chinese
        Me.Language3.Location = New System.Drawing.Point(247, 387)
        Me.Language3.Name = "Language3"
        Me.Language3.Size = New System.Drawing.Size(147, 41)
        Me.Language3.TabIndex = 25
        Me.Language3.TabStop = False
        '
        'Fun1
        '
        Me.Fun1.BackColor = System.Drawing.Color.Transparent
        Me.Fun1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Fun1.Location = New System.Drawing.Point(177, 263)
        Me.Fun1.Name = "Fun1"
        Me.Fun1.Size = New System.Drawing.Size(287, 32)
        Me.Fun1.TabIndex = 26
        Me.Fun1.TabStop = False
        Me.Fun1.Visible = False
        '
        'Fun2
        '
        Me.Fun2.BackColor = System.Drawing.Color.Transparent
        Me.Fun2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Fun2.Location = New System.Drawing.Point(177, 302)
        Me.Fun2.Name = "Fun2"
        Me.Fun2.Size = New System.Drawing.Size(287, 32)
        Me.Fun2.TabIndex = 27
        Me.Fun2.TabStop = False
        Me.Fun2.Visible = False
        '
        'Fun3
        '
        Me.Fun3.BackColor = System.Drawing.Color.Transparent
        Me.Fun3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Fun3.Location = New System.Drawing.Point(177, 341)
        Me.Fun3.Name = "Fun3"
        Me.Fun3.Size = New System.Drawing.Size(287, 32)
        Me.Fun3.TabIndex = 28
        Me.Fun3.TabStop = False
        Me.Fun3.Visible = False
        '
        'Fun4
        '
        Me.Fun4.BackColor = System.Drawing.Color.Transparent
        Me.Fun4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Fun4.Location = New System.Drawing.Point(177, 380)
        Me.Fun4.Name = "Fun4"
        Me.Fun4.Size = New System.Drawing.Size(287, 32)
        Me.Fun4.TabIndex = 29
        Me.Fun4.TabStop = False
        Me.Fun4.Visible = False
        '
        'Fun5
        '
        Me.Fun5.BackColor = System.Drawing.Color.Transparent
        Me.Fun5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Fun5.Location = New System.Drawing.Point(177, 419)
        Me.Fun5.Name = "Fun5"
        Me.Fun5.Size = New System.Drawing.Size(287, 32)
        Me.Fun5.TabIndex = 30
        Me.Fun5.TabStop = False
        Me.Fun5.Visible = False
        '
        'Product2
        '
        Me.Product2.BackColor = System.Drawing.Color.Transparent
        Me.Product2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Product2.Location = New System.Drawing.Point(159, 370)
        Me.Product2.Name = "Product2"
        Me.Product2.Size = New System.Drawing.Size(322, 32)
        Me.Product2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Product2.TabIndex = 32
        Me.Product2.TabStop = False
        Me.Product2.Visible = False
        '
        'Product1
        '
        Me.Product1.BackColor = System.Drawing.Color.Transparent
        Me.Product1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Product1.Location = New System.Drawing.Point(159, 319)
        Me.Product1.Name = "Product1"
        Me.Product1.Size = New System.Drawing.Size(322, 32)
        Me.Product1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Product1.TabIndex = 31
        Me.Product1.TabStop = False
        Me.Product1.Visible = False
        '
        'Ralnerel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.Controls.Add(Me.Product2)
        Me.Controls.Add(Me.Product1)
        Me.Controls.Add(Me.Language3)
        Me.Controls.Add(Me.Language2)
        Me.Controls.Add(Me.Language1)
        Me.Controls.Add(Me.Message1)
        Me.Controls.Add(Me.Title)
        Me.Controls.Add(Me.BackButton)
        Me.Controls.Add(Me.Fun5)
        Me.Controls.Add(Me.Fun4)
        Me.Controls.Add(Me.Fun3)
        Me.Controls.Add(Me.Fun2)
        Me.Controls.Add(Me.Fun1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Ralnerel"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "High Power Wireless Device"
        CType(Me.BackButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Title, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Message1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Language1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Language2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Language3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fun1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fun2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fun3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fun4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fun5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Product2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Product1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BackButton As System.Windows.Forms.PictureBox
    Friend WithEvents Title As System.Windows.Forms.PictureBox
    Friend WithEvents Message1 As System.Windows.Forms.PictureBox
    Friend WithEvents Language1 As System.Windows.Forms.PictureBox
    Friend WithEvents Language2 As System.Windows.Forms.PictureBox
    Friend WithEvents Language3 As System.Windows.Forms.PictureBox
    Friend WithEvents Fun1 As System.Windows.Forms.PictureBox
    Friend WithEvents Fun2 As System.Windows.Forms.PictureBox
    Friend WithEvents Fun3 As System.Windows.Forms.PictureBox
    Friend WithEvents Fun4 As System.Windows.Forms.PictureBox
    Friend WithEvents Fun5 As System.Windows.Forms.PictureBox
    Friend WithEvents Product2 As System.Windows.Forms.PictureBox
    Friend WithEvents Product1 As System.Windows.Forms.PictureBox
End Class
