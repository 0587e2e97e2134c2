<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ShowListButton = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ButtonPrefered = New System.Windows.Forms.Button()
        Me.ButtonChars = New System.Windows.Forms.Button()
        Me.LabelSelectedFont = New System.Windows.Forms.Label()
        Me.ButtonQuit = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ShowListButton
        '
        Me.ShowListButton.AutoSize = True
        Me.ShowListButton.Location = New System.Drawing.Point(12, 12)
        Me.ShowListButton.Name = "ShowListButton"
        Me.ShowListButton.Size = New System.Drawing.Size(130, 28)
        Me.ShowListButton.TabIndex = 0
        Me.ShowListButton.Text = "1) フォント一覧表示"
        Me.ShowListButton.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.AutoSize = True
        Me.Panel1.Controls.Add(Me.ButtonQuit)
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Me.ButtonPrefered)
        Me.Panel1.Controls.Add(Me.ButtonChars)
        Me.Panel1.Controls.Add(Me.LabelSelectedFont)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(293, 237)
        Me.Panel1.TabIndex = 0
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.Black
        Me.ComboBox1.Font = New System.Drawing.Font("メイリオ", 11.0!)
        Me.ComboBox1.ForeColor = System.Drawing.Color.DarkOrange
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(12, 77)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(268, 31)
        Me.ComboBox1.TabIndex = 1
        '
        'ButtonPrefered
        '
        Me.ButtonPrefered.AutoSize = True
        Me.ButtonPrefered.Location = New System.Drawing.Point(12, 157)
        Me.ButtonPrefered.Name = "ButtonPrefered"
        Me.ButtonPrefered.Size = New System.Drawing.Size(173, 28)
        Me.ButtonPrefered.TabIndex = 3
        Me.ButtonPrefered.Text = "3b) 任意の文字を表示"
        Me.ButtonPrefered.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonPrefered.UseVisualStyleBackColor = True
        '
        'ButtonChars
        '
        Me.ButtonChars.AutoSize = True
        Me.ButtonChars.Location = New System.Drawing.Point(12, 123)
        Me.ButtonChars.Name = "ButtonChars"
        Me.ButtonChars.Size = New System.Drawing.Size(181, 28)
        Me.ButtonChars.TabIndex = 2
        Me.ButtonChars.Text = "3a) 仮名と英数字の一覧表示"
        Me.ButtonChars.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonChars.UseVisualStyleBackColor = True
        '
        'LabelSelectedFont
        '
        Me.LabelSelectedFont.AutoSize = True
        Me.LabelSelectedFont.Location = New System.Drawing.Point(12, 56)
        Me.LabelSelectedFont.Name = "LabelSelectedFont"
        Me.LabelSelectedFont.Size = New System.Drawing.Size(116, 18)
        Me.LabelSelectedFont.TabIndex = 1
        Me.LabelSelectedFont.Text = "選択されたフォント"
        '
        'ButtonQuit
        '
        Me.ButtonQuit.AutoSize = True
        Me.ButtonQuit.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ButtonQuit.Location = New System.Drawing.Point(12, 202)
        Me.ButtonQuit.Name = "ButtonQuit"
        Me.ButtonQuit.Size = New System.Drawing.Size(64, 28)
        Me.ButtonQuit.TabIndex = 4
        Me.ButtonQuit.Text = "終了"
        Me.ButtonQuit.UseVisualStyleBackColor = False
        '
        'Form1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(293, 237)
        Me.Controls.Add(Me.ShowListButton)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "Font Viewer"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ShowListButton As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LabelSelectedFont As System.Windows.Forms.Label
    Friend WithEvents ButtonPrefered As System.Windows.Forms.Button
    Friend WithEvents ButtonChars As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonQuit As System.Windows.Forms.Button

End Class
