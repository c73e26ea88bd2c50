<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.USDText = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.EuroCalc = New System.Windows.Forms.Button()
        Me.EuroText = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.EtherCalc = New System.Windows.Forms.Button()
        Me.EtherText = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.WonCalc = New System.Windows.Forms.Button()
        Me.WonText = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.SolCalc = New System.Windows.Forms.Button()
        Me.SolText = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.RialCalc = New System.Windows.Forms.Button()
        Me.RialText = New System.Windows.Forms.TextBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.LiteCalc = New System.Windows.Forms.Button()
        Me.LiteText = New System.Windows.Forms.TextBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Clear = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.SuspendLayout()
        '
        'USDText
        '
        Me.USDText.Font = New System.Drawing.Font("OCR A Extended", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.USDText.Location = New System.Drawing.Point(0, 35)
        Me.USDText.Name = "USDText"
        Me.USDText.Size = New System.Drawing.Size(84, 19)
        Me.USDText.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("OCR A Extended", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 12)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Input"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Me.EuroCalc)
        Me.GroupBox1.Controls.Add(Me.EuroText)
        Me.GroupBox1.Font = New System.Drawing.Font("OCR A Extended", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(98, 1)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(179, 82)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Euro"
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.NavajoWhite
        Me.TextBox3.Font = New System.Drawing.Font("OCR A Extended", 39.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(113, 20)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(47, 55)
        Me.TextBox3.TabIndex = 9
        Me.TextBox3.Text = "€"
        '
        'EuroCalc
        '
        Me.EuroCalc.Location = New System.Drawing.Point(7, 27)
        Me.EuroCalc.Name = "EuroCalc"
        Me.EuroCalc.Size = New System.Drawing.Size(100, 23)
        Me.EuroCalc.TabIndex = 2
        Me.EuroCalc.Text = "Calculate"
        Me.EuroCalc.UseVisualStyleBackColor = True
        '
        'EuroText
        '
        Me.EuroText.Location = New System.Drawing.Point(7, 56)
        Me.EuroText.Name = "EuroText"
        Me.EuroText.ReadOnly = True
        Me.EuroText.Size = New System.Drawing.Size(100, 19)
        Me.EuroText.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TextBox1)
        Me.GroupBox2.Controls.Add(Me.EtherCalc)
        Me.GroupBox2.Controls.Add(Me.EtherText)
        Me.GroupBox2.Font = New System.Drawing.Font("OCR A Extended", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(98, 115)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(179, 82)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Ether"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.NavajoWhite
        Me.TextBox1.Font = New System.Drawing.Font("OCR A Extended", 39.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(113, 21)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(47, 55)
        Me.TextBox1.TabIndex = 10
        Me.TextBox1.Text = "Ξ"
        '
        'EtherCalc
        '
        Me.EtherCalc.Location = New System.Drawing.Point(7, 27)
        Me.EtherCalc.Name = "EtherCalc"
        Me.EtherCalc.Size = New System.Drawing.Size(100, 23)
        Me.EtherCalc.TabIndex = 1
        Me.EtherCalc.Text = "Calculate"
        Me.EtherCalc.UseVisualStyleBackColor = True
        '
        'EtherText
        '
        Me.EtherText.Location = New System.Drawing.Point(7, 56)
        Me.EtherText.Name = "EtherText"
        Me.EtherText.ReadOnly = True
        Me.EtherText.Size = New System.Drawing.Size(100, 19)
        Me.EtherText.TabIndex = 0
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TextBox4)
        Me.GroupBox3.Controls.Add(Me.WonCalc)
        Me.GroupBox3.Controls.Add(Me.WonText)
        Me.GroupBox3.Font = New System.Drawing.Font("OCR A Extended", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(290, 115)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(179, 82)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "South Korean Won"
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.NavajoWhite
        Me.TextBox4.Font = New System.Drawing.Font("OCR A Extended", 39.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(113, 21)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(47, 55)
        Me.TextBox4.TabIndex = 10
        Me.TextBox4.Text = "₩"
        '
        'WonCalc
        '
        Me.WonCalc.Location = New System.Drawing.Point(7, 27)
        Me.WonCalc.Name = "WonCalc"
        Me.WonCalc.Size = New System.Drawing.Size(100, 23)
        Me.WonCalc.TabIndex = 2
        Me.WonCalc.Text = "Calculate"
        Me.WonCalc.UseVisualStyleBackColor = True
        '
        'WonText
        '
        Me.WonText.Location = New System.Drawing.Point(7, 56)
        Me.WonText.Name = "WonText"
        Me.WonText.ReadOnly = True
        Me.WonText.Size = New System.Drawing.Size(100, 19)
        Me.WonText.TabIndex = 0
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TextBox2)
        Me.GroupBox4.Controls.Add(Me.SolCalc)
        Me.GroupBox4.Controls.Add(Me.SolText)
        Me.GroupBox4.Font = New System.Drawing.Font("OCR A Extended", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(290, 1)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(179, 82)
        Me.GroupBox4.TabIndex = 5
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Sol"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.NavajoWhite
        Me.TextBox2.Font = New System.Drawing.Font("OCR A Extended", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(113, 21)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(47, 54)
        Me.TextBox2.TabIndex = 10
        Me.TextBox2.Text = "  S/."
        '
        'SolCalc
        '
        Me.SolCalc.Location = New System.Drawing.Point(7, 26)
        Me.SolCalc.Name = "SolCalc"
        Me.SolCalc.Size = New System.Drawing.Size(100, 23)
        Me.SolCalc.TabIndex = 8
        Me.SolCalc.Text = "Calculate"
        Me.SolCalc.UseVisualStyleBackColor = True
        '
        'SolText
        '
        Me.SolText.Location = New System.Drawing.Point(7, 56)
        Me.SolText.Name = "SolText"
        Me.SolText.ReadOnly = True
        Me.SolText.Size = New System.Drawing.Size(100, 19)
        Me.SolText.TabIndex = 0
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.TextBox5)
        Me.GroupBox5.Controls.Add(Me.RialCalc)
        Me.GroupBox5.Controls.Add(Me.RialText)
        Me.GroupBox5.Font = New System.Drawing.Font("OCR A Extended", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(475, 1)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(179, 82)
        Me.GroupBox5.TabIndex = 6
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Omani Rial"
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.NavajoWhite
        Me.TextBox5.Font = New System.Drawing.Font("OCR A Extended", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(113, 27)
        Me.TextBox5.Multiline = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(47, 49)
        Me.TextBox5.TabIndex = 10
        Me.TextBox5.Text = "﷼"
        '
        'RialCalc
        '
        Me.RialCalc.Location = New System.Drawing.Point(6, 27)
        Me.RialCalc.Name = "RialCalc"
        Me.RialCalc.Size = New System.Drawing.Size(100, 23)
        Me.RialCalc.TabIndex = 8
        Me.RialCalc.Text = "Calculate"
        Me.RialCalc.UseVisualStyleBackColor = True
        '
        'RialText
        '
        Me.RialText.Location = New System.Drawing.Point(7, 56)
        Me.RialText.Name = "RialText"
        Me.RialText.ReadOnly = True
        Me.RialText.Size = New System.Drawing.Size(100, 19)
        Me.RialText.TabIndex = 0
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.TextBox6)
        Me.GroupBox6.Controls.Add(Me.LiteCalc)
        Me.GroupBox6.Controls.Add(Me.LiteText)
        Me.GroupBox6.Font = New System.Drawing.Font("OCR A Extended", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(475, 115)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(179, 82)
        Me.GroupBox6.TabIndex = 7
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Litecoin"
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.NavajoWhite
        Me.TextBox6.Font = New System.Drawing.Font("OCR A Extended", 39.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(113, 21)
        Me.TextBox6.Multiline = True
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(47, 55)
        Me.TextBox6.TabIndex = 10
        Me.TextBox6.Text = "Ł"
        '
        'LiteCalc
        '
        Me.LiteCalc.Location = New System.Drawing.Point(7, 27)
        Me.LiteCalc.Name = "LiteCalc"
        Me.LiteCalc.Size = New System.Drawing.Size(100, 23)
        Me.LiteCalc.TabIndex = 8
        Me.LiteCalc.Text = "Calculate"
        Me.LiteCalc.UseVisualStyleBackColor = True
        '
        'LiteText
        '
        Me.LiteText.Location = New System.Drawing.Point(7, 56)
        Me.LiteText.Name = "LiteText"
        Me.LiteText.ReadOnly = True
        Me.LiteText.Size = New System.Drawing.Size(100, 19)
        Me.LiteText.TabIndex = 0
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.USDText)
        Me.GroupBox7.Controls.Add(Me.Label1)
        Me.GroupBox7.Font = New System.Drawing.Font("OCR A Extended", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(2, 74)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(90, 65)
        Me.GroupBox7.TabIndex = 8
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "USD"
        '
        'Clear
        '
        Me.Clear.BackColor = System.Drawing.Color.NavajoWhite
        Me.Clear.BackgroundImage = Global.DALVITOR.My.Resources.Resources._208_2086552_picture_library_bin_trash_can_svg_png_icon_removebg_preview
        Me.Clear.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Clear.Location = New System.Drawing.Point(2, 141)
        Me.Clear.Name = "Clear"
        Me.Clear.Size = New System.Drawing.Size(65, 56)
        Me.Clear.TabIndex = 9
        Me.Clear.UseVisualStyleBackColor = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Wheat
        Me.ClientSize = New System.Drawing.Size(657, 202)
        Me.Controls.Add(Me.Clear)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "Form1"
        Me.Text = "Robin's Wacky Currency Converter"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents USDText As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents EuroText As TextBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents EtherCalc As Button
    Friend WithEvents EtherText As TextBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents WonText As TextBox
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents SolText As TextBox
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents RialText As TextBox
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents LiteText As TextBox
    Friend WithEvents EuroCalc As Button
    Friend WithEvents WonCalc As Button
    Friend WithEvents SolCalc As Button
    Friend WithEvents RialCalc As Button
    Friend WithEvents LiteCalc As Button
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents TextBox5 As TextBox
    Friend WithEvents TextBox6 As TextBox
    Friend WithEvents Clear As Button
End Class
