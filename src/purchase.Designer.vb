<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class purchase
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btn_wrongid = New System.Windows.Forms.Button()
        Me.btn_close = New System.Windows.Forms.Button()
        Me.wrongid = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(30, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(380, 54)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "No license was found for your demonstrator ID." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A license must be purchased to continue."
        '
        'btn_wrongid
        '
        Me.btn_wrongid.BackColor = System.Drawing.Color.SteelBlue
        Me.btn_wrongid.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_wrongid.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_wrongid.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_wrongid.Location = New System.Drawing.Point(33, 120)
        Me.btn_wrongid.Name = "btn_wrongid"
        Me.btn_wrongid.Size = New System.Drawing.Size(200, 35)
        Me.btn_wrongid.TabIndex = 1
        Me.btn_wrongid.Text = "I mistyped my ID"
        Me.btn_wrongid.UseVisualStyleBackColor = False
        '
        'btn_close
        '
        Me.btn_close.BackColor = System.Drawing.Color.SteelBlue
        Me.btn_close.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_close.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_close.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_close.Location = New System.Drawing.Point(253, 120)
        Me.btn_close.Name = "btn_close"
        Me.btn_close.Size = New System.Drawing.Size(200, 35)
        Me.btn_close.TabIndex = 2
        Me.btn_close.Text = "Close"
        Me.btn_close.UseVisualStyleBackColor = False
        '
        'wrongid
        '
        Me.wrongid.AutoSize = True
        Me.wrongid.Location = New System.Drawing.Point(30, 170)
        Me.wrongid.Name = "wrongid"
        Me.wrongid.Size = New System.Drawing.Size(29, 13)
        Me.wrongid.TabIndex = 3
        Me.wrongid.Text = "false"
        Me.wrongid.Visible = False
        '
        'purchase
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(490, 190)
        Me.ControlBox = False
        Me.Controls.Add(Me.wrongid)
        Me.Controls.Add(Me.btn_close)
        Me.Controls.Add(Me.btn_wrongid)
        Me.Controls.Add(Me.Label1)
        Me.Name = "purchase"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "License"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btn_wrongid As System.Windows.Forms.Button
    Friend WithEvents btn_close As System.Windows.Forms.Button
    Friend WithEvents wrongid As System.Windows.Forms.Label
End Class
