''' <summary>
''' Options of the product table. Like linktotext, Create copies this dialog's choices onto Form1's
''' controls, which Form1 reads after the dialog closes.
''' </summary>
Public Class linktoimage

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form1.imagelink_cancel.Text = "true"
        Close()
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Form1.imagelink_cancel.Text = "false"
        Form1.pic_inc_item.Checked = pic_inc_item.Checked
        Form1.pic_inc_price.Checked = pic_inc_price.Checked
        ' Leaving "new tab" unchecked means "same tab", as in linktotext.
        Form1.chk_imagenewtab.Checked = chk_imagenewtab.Checked
        Form1.chk_imagesametab.Checked = Not chk_imagenewtab.Checked
        Form1.select_imagesize.Text = select_imagesize.Text
        Form1.imageheader.Text = imageheader.Text
        Close()
    End Sub

    Private Sub adcolour_Click(sender As Object, e As EventArgs) Handles adcolour.Click
        ColorDialog1.ShowDialog()
        adcolour.ForeColor = ColorDialog1.Color
    End Sub

    Private Sub textsample_Click(sender As Object, e As EventArgs) Handles textsample.Click
        ColorDialog1.ShowDialog()
        textsample.ForeColor = ColorDialog1.Color
    End Sub
End Class
