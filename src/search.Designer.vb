<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class search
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
        Me.catalog = New System.Windows.Forms.ListBox()
        Me.searchterm = New System.Windows.Forms.TextBox()
        Me.btn_productadd = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.searchresults = New System.Windows.Forms.ListBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.msg_search = New System.Windows.Forms.Label()
        Me.searchontop = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'catalog
        '
        Me.catalog.FormattingEnabled = True
        Me.catalog.Location = New System.Drawing.Point(387, 12)
        Me.catalog.Name = "catalog"
        Me.catalog.Size = New System.Drawing.Size(442, 30)
        Me.catalog.TabIndex = 0
        Me.catalog.Visible = False
        '
        'searchterm
        '
        Me.searchterm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.searchterm.Location = New System.Drawing.Point(177, 136)
        Me.searchterm.Name = "searchterm"
        Me.searchterm.Size = New System.Drawing.Size(331, 22)
        Me.searchterm.TabIndex = 1
        '
        'btn_productadd
        '
        Me.btn_productadd.BackColor = System.Drawing.Color.Gainsboro
        Me.btn_productadd.FlatAppearance.BorderSize = 0
        Me.btn_productadd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_productadd.Image = My.Resources.Resources.forward
        Me.btn_productadd.Location = New System.Drawing.Point(544, 135)
        Me.btn_productadd.Name = "btn_productadd"
        Me.btn_productadd.Size = New System.Drawing.Size(75, 23)
        Me.btn_productadd.TabIndex = 36
        Me.btn_productadd.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(59, 142)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(91, 16)
        Me.Label8.TabIndex = 38
        Me.Label8.Text = "Search term"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(59, 195)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(107, 16)
        Me.Label2.TabIndex = 41
        Me.Label2.Text = "Search results"
        '
        'searchresults
        '
        Me.searchresults.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.searchresults.FormattingEnabled = True
        Me.searchresults.ItemHeight = 16
        Me.searchresults.Location = New System.Drawing.Point(177, 195)
        Me.searchresults.Name = "searchresults"
        Me.searchresults.Size = New System.Drawing.Size(442, 292)
        Me.searchresults.TabIndex = 40
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.SteelBlue
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightSteelBlue
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button7.Location = New System.Drawing.Point(631, 195)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(199, 23)
        Me.Button7.TabIndex = 54
        Me.Button7.Text = "Add selected item to list"
        Me.Button7.UseVisualStyleBackColor = False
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
        Me.Button1.Location = New System.Drawing.Point(302, 520)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(88, 23)
        Me.Button1.TabIndex = 55
        Me.Button1.Text = "Clear"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.SteelBlue
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightSteelBlue
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button2.Location = New System.Drawing.Point(449, 520)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(88, 23)
        Me.Button2.TabIndex = 56
        Me.Button2.Text = "Close"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(58, 75)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(334, 20)
        Me.Label7.TabIndex = 57
        Me.Label7.Text = "SEARCH ALL ITEMS ON THE WEBSITE"
        '
        'msg_search
        '
        Me.msg_search.AutoSize = True
        Me.msg_search.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msg_search.ForeColor = System.Drawing.Color.Firebrick
        Me.msg_search.Location = New System.Drawing.Point(631, 239)
        Me.msg_search.Name = "msg_search"
        Me.msg_search.Size = New System.Drawing.Size(0, 16)
        Me.msg_search.TabIndex = 58
        '
        'searchontop
        '
        Me.searchontop.AutoSize = True
        Me.searchontop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.searchontop.Location = New System.Drawing.Point(707, 12)
        Me.searchontop.Name = "searchontop"
        Me.searchontop.Size = New System.Drawing.Size(117, 13)
        Me.searchontop.TabIndex = 60
        Me.searchontop.Text = "Click to stay on top"
        '
        'search
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(857, 611)
        Me.ControlBox = False
        Me.Controls.Add(Me.searchontop)
        Me.Controls.Add(Me.msg_search)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.searchresults)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.btn_productadd)
        Me.Controls.Add(Me.searchterm)
        Me.Controls.Add(Me.catalog)
        Me.Name = "search"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Search using StampGrab Database"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents catalog As System.Windows.Forms.ListBox
    Friend WithEvents searchterm As System.Windows.Forms.TextBox
    Friend WithEvents btn_productadd As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents searchresults As System.Windows.Forms.ListBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents msg_search As System.Windows.Forms.Label
    Friend WithEvents searchontop As System.Windows.Forms.Label
End Class
