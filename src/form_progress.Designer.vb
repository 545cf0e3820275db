Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class form_progress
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
        Me.txt_progress = New System.Windows.Forms.TextBox()
        Me.lbl_dummy = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'txt_progress
        '
        Me.txt_progress.Location = New System.Drawing.Point(40, 32)
        Me.txt_progress.Multiline = True
        Me.txt_progress.Name = "txt_progress"
        Me.txt_progress.Size = New System.Drawing.Size(370, 200)
        Me.txt_progress.TabIndex = 0
        Me.txt_progress.UseWaitCursor = True
        '
        'lbl_dummy
        '
        Me.lbl_dummy.AutoSize = True
        Me.lbl_dummy.Location = New System.Drawing.Point(40, 13)
        Me.lbl_dummy.Name = "lbl_dummy"
        Me.lbl_dummy.Size = New System.Drawing.Size(0, 13)
        Me.lbl_dummy.TabIndex = 1
        '
        'form_progress
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(443, 262)
        Me.Controls.Add(Me.lbl_dummy)
        Me.Controls.Add(Me.txt_progress)
        Me.Name = "form_progress"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Progress ..."
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txt_progress As System.Windows.Forms.TextBox
    Friend WithEvents lbl_dummy As System.Windows.Forms.Label
End Class
