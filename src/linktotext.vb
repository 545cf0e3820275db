''' <summary>
''' Option dialog whose buttons write choices straight onto Form1's controls: cancel sets
''' Form1.textlink_cancel to "true", while confirm copies the checkboxes across and then triggers
''' Form1.Button8.
''' </summary>
Public Class linktotext

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form1.textlink_cancel.Text = "true"
        Close()
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Form1.textlink_cancel.Text = "false"
        If textlink_inc_prodnum.Checked = True Then
            Form1.textlink_inc_prodnum.Checked = True
        Else
            Form1.textlink_inc_prodnum.Checked = False
        End If
        If textlink_inc_price.Checked = True Then
            Form1.textlink_inc_price.Checked = True
        Else
            Form1.textlink_inc_price.Checked = False
        End If
        ' Form1's two tab checkboxes are always set as opposites, so exactly one ends up checked.
        If chk_textnewtab.Checked = True Then
            Form1.chk_textnewtab.Checked = True
            Form1.chk_textsametab.Checked = False
        Else
            Form1.chk_textsametab.Checked = True
            Form1.chk_textnewtab.Checked = False
        End If
        Close()
        ' Runs after Close, so Form1's Button8 handler sees the copied options and textlink_cancel
        ' as "false".
        Form1.Button8.PerformClick()

    End Sub
End Class
