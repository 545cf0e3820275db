<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class linktoimage
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.pic_inc_item = New System.Windows.Forms.CheckBox()
        Me.pic_inc_price = New System.Windows.Forms.CheckBox()
        Me.chk_imagenewtab = New System.Windows.Forms.CheckBox()
        Me.chk_imagesametab = New System.Windows.Forms.CheckBox()
        Me.chk_includeheader = New System.Windows.Forms.CheckBox()
        Me.chk_sglink = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.select_imagesize = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.imageheader = New System.Windows.Forms.TextBox()
        Me.textsample = New System.Windows.Forms.Label()
        Me.adcolour = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.pic_inc_item)
        Me.GroupBox1.Controls.Add(Me.pic_inc_price)
        Me.GroupBox1.Controls.Add(Me.chk_imagenewtab)
        Me.GroupBox1.Controls.Add(Me.chk_imagesametab)
        Me.GroupBox1.Controls.Add(Me.chk_includeheader)
        Me.GroupBox1.Controls.Add(Me.chk_sglink)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.select_imagesize)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.imageheader)
        Me.GroupBox1.Controls.Add(Me.textsample)
        Me.GroupBox1.Controls.Add(Me.adcolour)
        Me.GroupBox1.Location = New System.Drawing.Point(20, 20)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(440, 290)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Link to image"
        '
        'pic_inc_item
        '
        Me.pic_inc_item.AutoSize = True
        Me.pic_inc_item.Location = New System.Drawing.Point(20, 30)
        Me.pic_inc_item.Name = "pic_inc_item"
        Me.pic_inc_item.Size = New System.Drawing.Size(180, 20)
        Me.pic_inc_item.TabIndex = 1
        Me.pic_inc_item.Text = "Include item #"
        Me.pic_inc_item.UseVisualStyleBackColor = True
        '
        'pic_inc_price
        '
        Me.pic_inc_price.AutoSize = True
        Me.pic_inc_price.Location = New System.Drawing.Point(20, 60)
        Me.pic_inc_price.Name = "pic_inc_price"
        Me.pic_inc_price.Size = New System.Drawing.Size(180, 20)
        Me.pic_inc_price.TabIndex = 2
        Me.pic_inc_price.Text = "Include price"
        Me.pic_inc_price.UseVisualStyleBackColor = True
        '
        'chk_imagenewtab
        '
        Me.chk_imagenewtab.AutoSize = True
        Me.chk_imagenewtab.Location = New System.Drawing.Point(230, 30)
        Me.chk_imagenewtab.Name = "chk_imagenewtab"
        Me.chk_imagenewtab.Size = New System.Drawing.Size(180, 20)
        Me.chk_imagenewtab.TabIndex = 3
        Me.chk_imagenewtab.Text = "Open in new tab"
        Me.chk_imagenewtab.UseVisualStyleBackColor = True
        '
        'chk_imagesametab
        '
        Me.chk_imagesametab.AutoSize = True
        Me.chk_imagesametab.Location = New System.Drawing.Point(230, 60)
        Me.chk_imagesametab.Name = "chk_imagesametab"
        Me.chk_imagesametab.Size = New System.Drawing.Size(180, 20)
        Me.chk_imagesametab.TabIndex = 4
        Me.chk_imagesametab.Text = "Open in same tab"
        Me.chk_imagesametab.UseVisualStyleBackColor = True
        '
        'chk_includeheader
        '
        Me.chk_includeheader.AutoSize = True
        Me.chk_includeheader.Location = New System.Drawing.Point(20, 100)
        Me.chk_includeheader.Name = "chk_includeheader"
        Me.chk_includeheader.Size = New System.Drawing.Size(180, 20)
        Me.chk_includeheader.TabIndex = 5
        Me.chk_includeheader.Text = "Include header"
        Me.chk_includeheader.UseVisualStyleBackColor = True
        '
        'chk_sglink
        '
        Me.chk_sglink.AutoSize = True
        Me.chk_sglink.Location = New System.Drawing.Point(230, 100)
        Me.chk_sglink.Name = "chk_sglink"
        Me.chk_sglink.Size = New System.Drawing.Size(180, 20)
        Me.chk_sglink.TabIndex = 6
        Me.chk_sglink.Text = "Add a ""made with"" link"
        Me.chk_sglink.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 140)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Image size"
        '
        'select_imagesize
        '
        Me.select_imagesize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.select_imagesize.Items.AddRange(New Object() {"120x120", "200x200"})
        Me.select_imagesize.Location = New System.Drawing.Point(120, 137)
        Me.select_imagesize.Name = "select_imagesize"
        Me.select_imagesize.Size = New System.Drawing.Size(100, 21)
        Me.select_imagesize.TabIndex = 8
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(20, 180)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 13)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Header"
        '
        'imageheader
        '
        Me.imageheader.Location = New System.Drawing.Point(120, 177)
        Me.imageheader.Name = "imageheader"
        Me.imageheader.Size = New System.Drawing.Size(300, 20)
        Me.imageheader.TabIndex = 10
        '
        'textsample
        '
        Me.textsample.AutoSize = True
        Me.textsample.Cursor = System.Windows.Forms.Cursors.Hand
        Me.textsample.ForeColor = System.Drawing.Color.DimGray
        Me.textsample.Location = New System.Drawing.Point(20, 220)
        Me.textsample.Name = "textsample"
        Me.textsample.Size = New System.Drawing.Size(200, 13)
        Me.textsample.TabIndex = 11
        Me.textsample.Text = "Product name colour (click to change)"
        '
        'adcolour
        '
        Me.adcolour.AutoSize = True
        Me.adcolour.Cursor = System.Windows.Forms.Cursors.Hand
        Me.adcolour.ForeColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.adcolour.Location = New System.Drawing.Point(20, 250)
        Me.adcolour.Name = "adcolour"
        Me.adcolour.Size = New System.Drawing.Size(200, 13)
        Me.adcolour.TabIndex = 12
        Me.adcolour.Text = """made with"" link colour (click to change)"
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.SteelBlue
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button8.Location = New System.Drawing.Point(20, 330)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(200, 35)
        Me.Button8.TabIndex = 13
        Me.Button8.Text = "Create"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.SteelBlue
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button1.Location = New System.Drawing.Point(260, 330)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(200, 35)
        Me.Button1.TabIndex = 14
        Me.Button1.Text = "Cancel"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'linktoimage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(480, 385)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "linktoimage"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Options for your link to image"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents pic_inc_item As System.Windows.Forms.CheckBox
    Friend WithEvents pic_inc_price As System.Windows.Forms.CheckBox
    Friend WithEvents chk_imagenewtab As System.Windows.Forms.CheckBox
    Friend WithEvents chk_imagesametab As System.Windows.Forms.CheckBox
    Friend WithEvents chk_includeheader As System.Windows.Forms.CheckBox
    Friend WithEvents chk_sglink As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents select_imagesize As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents imageheader As System.Windows.Forms.TextBox
    Friend WithEvents textsample As System.Windows.Forms.Label
    Friend WithEvents adcolour As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
End Class
