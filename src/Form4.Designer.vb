<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.PanelPrefered = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PanelPreferedDisp = New System.Windows.Forms.Panel()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.NegaButtonPrefered = New System.Windows.Forms.Button()
        Me.ButtonItalicPrefered = New System.Windows.Forms.Button()
        Me.ButtonBoldPrefered = New System.Windows.Forms.Button()
        Me.ButtonPrDispPrint = New System.Windows.Forms.Button()
        Me.ButtonPrDisp10pt = New System.Windows.Forms.Button()
        Me.ButtonPrDisp9pt = New System.Windows.Forms.Button()
        Me.ButtonPreferedDisp = New System.Windows.Forms.Button()
        Me.ButtonClose = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.PanelPrefered.SuspendLayout()
        Me.PanelPreferedDisp.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 70.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.PanelPrefered, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelPreferedDisp, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonClose, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 85.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(733, 243)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'PanelPrefered
        '
        Me.PanelPrefered.AutoSize = True
        Me.PanelPrefered.Controls.Add(Me.Label2)
        Me.PanelPrefered.Controls.Add(Me.TextBox1)
        Me.PanelPrefered.Controls.Add(Me.ComboBox1)
        Me.PanelPrefered.Controls.Add(Me.Label1)
        Me.PanelPrefered.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelPrefered.Location = New System.Drawing.Point(1, 1)
        Me.PanelPrefered.Margin = New System.Windows.Forms.Padding(1)
        Me.PanelPrefered.Name = "PanelPrefered"
        Me.PanelPrefered.Size = New System.Drawing.Size(511, 204)
        Me.PanelPrefered.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(390, 49)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 18)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "(9pt.)"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox1.Location = New System.Drawing.Point(11, 82)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(373, 111)
        Me.TextBox1.TabIndex = 1
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(11, 41)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(373, 26)
        Me.ComboBox1.TabIndex = 0
        Me.ComboBox1.Text = "ここに任意の文字ないしは文章を入力します。"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.AliceBlue
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 3)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 31)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "3b"
        '
        'PanelPreferedDisp
        '
        Me.PanelPreferedDisp.AutoSize = True
        Me.PanelPreferedDisp.BackColor = System.Drawing.Color.AliceBlue
        Me.PanelPreferedDisp.Controls.Add(Me.TextBox2)
        Me.PanelPreferedDisp.Controls.Add(Me.NegaButtonPrefered)
        Me.PanelPreferedDisp.Controls.Add(Me.ButtonItalicPrefered)
        Me.PanelPreferedDisp.Controls.Add(Me.ButtonBoldPrefered)
        Me.PanelPreferedDisp.Controls.Add(Me.ButtonPrDispPrint)
        Me.PanelPreferedDisp.Controls.Add(Me.ButtonPrDisp10pt)
        Me.PanelPreferedDisp.Controls.Add(Me.ButtonPrDisp9pt)
        Me.PanelPreferedDisp.Controls.Add(Me.ButtonPreferedDisp)
        Me.PanelPreferedDisp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelPreferedDisp.Location = New System.Drawing.Point(513, 1)
        Me.PanelPreferedDisp.Margin = New System.Windows.Forms.Padding(0, 1, 1, 1)
        Me.PanelPreferedDisp.Name = "PanelPreferedDisp"
        Me.PanelPreferedDisp.Size = New System.Drawing.Size(219, 204)
        Me.PanelPreferedDisp.TabIndex = 1
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(91, 67)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(35, 25)
        Me.TextBox2.TabIndex = 0
        Me.TextBox2.TabStop = False
        Me.TextBox2.Visible = False
        '
        'NegaButtonPrefered
        '
        Me.NegaButtonPrefered.AutoSize = True
        Me.NegaButtonPrefered.Location = New System.Drawing.Point(116, 166)
        Me.NegaButtonPrefered.Name = "NegaButtonPrefered"
        Me.NegaButtonPrefered.Size = New System.Drawing.Size(75, 28)
        Me.NegaButtonPrefered.TabIndex = 8
        Me.NegaButtonPrefered.Text = "白抜表示"
        Me.NegaButtonPrefered.UseVisualStyleBackColor = True
        '
        'ButtonItalicPrefered
        '
        Me.ButtonItalicPrefered.AutoSize = True
        Me.ButtonItalicPrefered.Location = New System.Drawing.Point(116, 132)
        Me.ButtonItalicPrefered.Name = "ButtonItalicPrefered"
        Me.ButtonItalicPrefered.Size = New System.Drawing.Size(75, 28)
        Me.ButtonItalicPrefered.TabIndex = 7
        Me.ButtonItalicPrefered.Text = "斜体字"
        Me.ButtonItalicPrefered.UseVisualStyleBackColor = True
        '
        'ButtonBoldPrefered
        '
        Me.ButtonBoldPrefered.AutoSize = True
        Me.ButtonBoldPrefered.Location = New System.Drawing.Point(116, 98)
        Me.ButtonBoldPrefered.Name = "ButtonBoldPrefered"
        Me.ButtonBoldPrefered.Size = New System.Drawing.Size(75, 28)
        Me.ButtonBoldPrefered.TabIndex = 6
        Me.ButtonBoldPrefered.Text = "太字"
        Me.ButtonBoldPrefered.UseVisualStyleBackColor = True
        '
        'ButtonPrDispPrint
        '
        Me.ButtonPrDispPrint.AutoSize = True
        Me.ButtonPrDispPrint.Location = New System.Drawing.Point(3, 166)
        Me.ButtonPrDispPrint.Name = "ButtonPrDispPrint"
        Me.ButtonPrDispPrint.Size = New System.Drawing.Size(99, 28)
        Me.ButtonPrDispPrint.TabIndex = 5
        Me.ButtonPrDispPrint.Text = "印刷用"
        Me.ButtonPrDispPrint.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonPrDispPrint.UseVisualStyleBackColor = True
        '
        'ButtonPrDisp10pt
        '
        Me.ButtonPrDisp10pt.AutoSize = True
        Me.ButtonPrDisp10pt.Location = New System.Drawing.Point(3, 132)
        Me.ButtonPrDisp10pt.Name = "ButtonPrDisp10pt"
        Me.ButtonPrDisp10pt.Size = New System.Drawing.Size(100, 28)
        Me.ButtonPrDisp10pt.TabIndex = 4
        Me.ButtonPrDisp10pt.Text = "画面用 10.5pt."
        Me.ButtonPrDisp10pt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonPrDisp10pt.UseVisualStyleBackColor = True
        '
        'ButtonPrDisp9pt
        '
        Me.ButtonPrDisp9pt.AutoSize = True
        Me.ButtonPrDisp9pt.Location = New System.Drawing.Point(3, 98)
        Me.ButtonPrDisp9pt.Name = "ButtonPrDisp9pt"
        Me.ButtonPrDisp9pt.Size = New System.Drawing.Size(99, 28)
        Me.ButtonPrDisp9pt.TabIndex = 3
        Me.ButtonPrDisp9pt.Text = "画面用 9pt."
        Me.ButtonPrDisp9pt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonPrDisp9pt.UseVisualStyleBackColor = True
        '
        'ButtonPreferedDisp
        '
        Me.ButtonPreferedDisp.AutoSize = True
        Me.ButtonPreferedDisp.Location = New System.Drawing.Point(3, 39)
        Me.ButtonPreferedDisp.Name = "ButtonPreferedDisp"
        Me.ButtonPreferedDisp.Size = New System.Drawing.Size(75, 53)
        Me.ButtonPreferedDisp.TabIndex = 2
        Me.ButtonPreferedDisp.Text = "表示"
        Me.ButtonPreferedDisp.UseVisualStyleBackColor = True
        '
        'ButtonClose
        '
        Me.ButtonClose.AutoSize = True
        Me.ButtonClose.BackColor = System.Drawing.Color.AliceBlue
        Me.ButtonClose.Location = New System.Drawing.Point(3, 209)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(75, 28)
        Me.ButtonClose.TabIndex = 9
        Me.ButtonClose.Text = "閉じる"
        Me.ButtonClose.UseVisualStyleBackColor = False
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(733, 243)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form4"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "フォント表示"
        Me.TopMost = True
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.PanelPrefered.ResumeLayout(False)
        Me.PanelPrefered.PerformLayout()
        Me.PanelPreferedDisp.ResumeLayout(False)
        Me.PanelPreferedDisp.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ButtonPrDisp9pt As System.Windows.Forms.Button
    Friend WithEvents PanelPrefered As System.Windows.Forms.Panel
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents PanelPreferedDisp As System.Windows.Forms.Panel
    Friend WithEvents ButtonPreferedDisp As System.Windows.Forms.Button
    Friend WithEvents ButtonPrDispPrint As System.Windows.Forms.Button
    Friend WithEvents ButtonPrDisp10pt As System.Windows.Forms.Button
    Friend WithEvents NegaButtonPrefered As System.Windows.Forms.Button
    Friend WithEvents ButtonItalicPrefered As System.Windows.Forms.Button
    Friend WithEvents ButtonBoldPrefered As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
End Class
