<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class security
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(security))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.unlock = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btn_unlock = New System.Windows.Forms.Button()
        Me.btn_cancelunlock = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(182, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(316, 78)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'unlock
        '
        Me.unlock.Location = New System.Drawing.Point(185, 155)
        Me.unlock.Name = "unlock"
        Me.unlock.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.unlock.Size = New System.Drawing.Size(303, 20)
        Me.unlock.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(58, 155)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Unlock Password"
        '
        'btn_unlock
        '
        Me.btn_unlock.BackColor = System.Drawing.Color.SteelBlue
        Me.btn_unlock.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_unlock.FlatAppearance.BorderSize = 0
        Me.btn_unlock.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightSteelBlue
        Me.btn_unlock.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_unlock.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_unlock.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_unlock.Location = New System.Drawing.Point(185, 198)
        Me.btn_unlock.Name = "btn_unlock"
        Me.btn_unlock.Size = New System.Drawing.Size(139, 23)
        Me.btn_unlock.TabIndex = 11
        Me.btn_unlock.Text = "Continue"
        Me.btn_unlock.UseVisualStyleBackColor = False
        '
        'btn_cancelunlock
        '
        Me.btn_cancelunlock.BackColor = System.Drawing.Color.SteelBlue
        Me.btn_cancelunlock.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_cancelunlock.FlatAppearance.BorderSize = 0
        Me.btn_cancelunlock.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightSteelBlue
        Me.btn_cancelunlock.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_cancelunlock.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_cancelunlock.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn_cancelunlock.Location = New System.Drawing.Point(349, 198)
        Me.btn_cancelunlock.Name = "btn_cancelunlock"
        Me.btn_cancelunlock.Size = New System.Drawing.Size(139, 23)
        Me.btn_cancelunlock.TabIndex = 18
        Me.btn_cancelunlock.Text = "Cancel"
        Me.btn_cancelunlock.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Locked
        Me.PictureBox1.Location = New System.Drawing.Point(58, 36)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(69, 78)
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'security
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(571, 273)
        Me.ControlBox = False
        Me.Controls.Add(Me.btn_cancelunlock)
        Me.Controls.Add(Me.btn_unlock)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.unlock)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "security"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Unlock Your Encrypted Credentials"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents unlock As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btn_unlock As System.Windows.Forms.Button
    Friend WithEvents btn_cancelunlock As System.Windows.Forms.Button
End Class
