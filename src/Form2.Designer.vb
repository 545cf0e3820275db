<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Me.uploadedlist = New System.Windows.Forms.ListBox()
        Me.uploadmsg = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'uploadedlist
        '
        Me.uploadedlist.FormattingEnabled = True
        Me.uploadedlist.Location = New System.Drawing.Point(78, 83)
        Me.uploadedlist.Name = "uploadedlist"
        Me.uploadedlist.Size = New System.Drawing.Size(452, 225)
        Me.uploadedlist.TabIndex = 0
        '
        'uploadmsg
        '
        Me.uploadmsg.AutoSize = True
        Me.uploadmsg.ForeColor = System.Drawing.Color.Maroon
        Me.uploadmsg.Location = New System.Drawing.Point(78, 27)
        Me.uploadmsg.Name = "uploadmsg"
        Me.uploadmsg.Size = New System.Drawing.Size(0, 13)
        Me.uploadmsg.TabIndex = 1
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(601, 346)
        Me.Controls.Add(Me.uploadmsg)
        Me.Controls.Add(Me.uploadedlist)
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form2"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents uploadedlist As System.Windows.Forms.ListBox
    Friend WithEvents uploadmsg As System.Windows.Forms.Label
End Class
