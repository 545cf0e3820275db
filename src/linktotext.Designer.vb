<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class linktotext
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.textlink_inc_price = New System.Windows.Forms.CheckBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.btn_textformat = New System.Windows.Forms.Button()
        Me.textlink_inc_prodnum = New System.Windows.Forms.CheckBox()
        Me.chk_textnewtab = New System.Windows.Forms.CheckBox()
        Me.chk_textsametab = New System.Windows.Forms.CheckBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.textlink_inc_price)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.btn_textformat)
        Me.GroupBox1.Controls.Add(Me.textlink_inc_prodnum)
        Me.GroupBox1.Controls.Add(Me.chk_textnewtab)
        Me.GroupBox1.Controls.Add(Me.chk_textsametab)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(310, 243)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.GroupBox1.Size = New System.Drawing.Size(513, 200)
        Me.GroupBox1.TabIndex = 48
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Link to text"
        '
        'textlink_inc_price
        '
        Me.textlink_inc_price.AutoSize = True
        Me.textlink_inc_price.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textlink_inc_price.Location = New System.Drawing.Point(32, 83)
        Me.textlink_inc_price.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.textlink_inc_price.Name = "textlink_inc_price"
        Me.textlink_inc_price.Size = New System.Drawing.Size(154, 31)
        Me.textlink_inc_price.TabIndex = 52
        Me.textlink_inc_price.Text = "Include price"
        Me.textlink_inc_price.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(56, 126)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(109, 16)
        Me.Label20.TabIndex = 51
        Me.Label20.Text = "Select text format"
        Me.Label20.Visible = False
        '
        'btn_textformat
        '
        Me.btn_textformat.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_textformat.FlatAppearance.BorderSize = 0
        Me.btn_textformat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_textformat.Image = Global.StampGrab3.My.Resources.Resources.color3
        Me.btn_textformat.Location = New System.Drawing.Point(22, 123)
        Me.btn_textformat.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btn_textformat.Name = "btn_textformat"
        Me.btn_textformat.Size = New System.Drawing.Size(36, 32)
        Me.btn_textformat.TabIndex = 50
        Me.btn_textformat.UseVisualStyleBackColor = True
        Me.btn_textformat.Visible = False
        '
        'textlink_inc_prodnum
        '
        Me.textlink_inc_prodnum.AutoSize = True
        Me.textlink_inc_prodnum.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textlink_inc_prodnum.Location = New System.Drawing.Point(32, 43)
        Me.textlink_inc_prodnum.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.textlink_inc_prodnum.Name = "textlink_inc_prodnum"
        Me.textlink_inc_prodnum.Size = New System.Drawing.Size(162, 31)
        Me.textlink_inc_prodnum.TabIndex = 38
        Me.textlink_inc_prodnum.Text = "Include item #"
        Me.textlink_inc_prodnum.UseVisualStyleBackColor = True
        '
        'chk_textnewtab
        '
        Me.chk_textnewtab.AutoSize = True
        Me.chk_textnewtab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_textnewtab.Location = New System.Drawing.Point(274, 43)
        Me.chk_textnewtab.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.chk_textnewtab.Name = "chk_textnewtab"
        Me.chk_textnewtab.Size = New System.Drawing.Size(183, 31)
        Me.chk_textnewtab.TabIndex = 29
        Me.chk_textnewtab.Text = "Open in new tab"
        Me.chk_textnewtab.UseVisualStyleBackColor = True
        '
        'chk_textsametab
        '
        Me.chk_textsametab.AutoSize = True
        Me.chk_textsametab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_textsametab.Location = New System.Drawing.Point(274, 83)
        Me.chk_textsametab.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.chk_textsametab.Name = "chk_textsametab"
        Me.chk_textsametab.Size = New System.Drawing.Size(198, 31)
        Me.chk_textsametab.TabIndex = 28
        Me.chk_textsametab.Text = "Open in same tab"
        Me.chk_textsametab.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.SteelBlue
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightSteelBlue
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button8.Location = New System.Drawing.Point(310, 485)
        Me.Button8.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(232, 35)
        Me.Button8.TabIndex = 50
        Me.Button8.Text = "Create"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(396, 48)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(222, 20)
        Me.Label7.TabIndex = 49
        Me.Label7.Text = "CHOOSE YOUR OPTIONS"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(402, 117)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(231, 32)
        Me.Label1.TabIndex = 50
        Me.Label1.Text = "What you choose here will be applied" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to all items you have i" &
    "n the item box." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Button8)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Location = New System.Drawing.Point(18, 18)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1188, 648)
        Me.Panel1.TabIndex = 51
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.SteelBlue
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightSteelBlue
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button1.Location = New System.Drawing.Point(591, 485)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(232, 35)
        Me.Button1.TabIndex = 51
        Me.Button1.Text = "Cancel"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'linktotext
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.CancelButton = Me.Button1
        Me.ClientSize = New System.Drawing.Size(1224, 685)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "linktotext"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Options for your link to text"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents textlink_inc_price As CheckBox
    Friend WithEvents Button8 As Button
    Friend WithEvents Label20 As Label
    Friend WithEvents btn_textformat As Button
    Friend WithEvents textlink_inc_prodnum As CheckBox
    Friend WithEvents chk_textnewtab As CheckBox
    Friend WithEvents chk_textsametab As CheckBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Button1 As Button
End Class
