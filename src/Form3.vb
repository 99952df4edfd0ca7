''' <summary>
''' Lets the user pick one of four radio buttons, each showing a fixed set of pictures and hiding
''' the rest, with a button that hides the form. On load the pictures are stacked into three shared
''' spots: 1, 3, 4 and 5 at (31,245), 2 and 6 at (31,297), and 7 through 10 at (221,50), so no spot
''' ever shows more than one picture.
''' </summary>
Public Class Form3
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Hiding rather than closing leaves the form and its current picture choice in place for
        ' the next Show.
        Me.Hide()
    End Sub

    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PictureBox1.Location = New System.Drawing.Point(31, 245)
        PictureBox2.Location = New System.Drawing.Point(31, 297)
        PictureBox3.Location = New System.Drawing.Point(31, 245)
        PictureBox4.Location = New System.Drawing.Point(31, 245)
        PictureBox5.Location = New System.Drawing.Point(31, 245)
        PictureBox6.Location = New System.Drawing.Point(31, 297)
        PictureBox7.Location = New System.Drawing.Point(221, 50)
        PictureBox8.Location = New System.Drawing.Point(221, 50)
        PictureBox9.Location = New System.Drawing.Point(221, 50)
        PictureBox10.Location = New System.Drawing.Point(221, 50)
    End Sub
    ''' <summary>
    ''' CheckedChanged also fires on unchecking, so this runs when another option is picked; because
    ''' every handler sets all ten pictures, whichever handler runs last decides what stays visible.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        PictureBox1.Hide()
        PictureBox2.Hide()
        ' This choice leaves the (31,297) spot empty, showing only pictures 3 and 8.
        PictureBox3.Show()
        PictureBox4.Hide()
        PictureBox5.Hide()
        PictureBox6.Hide()
        PictureBox7.Hide()
        PictureBox8.Show()
        PictureBox9.Hide()
        PictureBox10.Hide()
    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Show()
        PictureBox5.Hide()
        PictureBox6.Hide()
        PictureBox7.Hide()
        PictureBox8.Hide()
        PictureBox9.Show()
        PictureBox10.Hide()
    End Sub

    Private Sub RadioButton4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton4.CheckedChanged
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        ' Pictures 5, 6 and 10 fill all three spots.
        PictureBox5.Show()
        PictureBox6.Show()
        PictureBox7.Hide()
        PictureBox8.Hide()
        PictureBox9.Hide()
        PictureBox10.Show()
    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        PictureBox1.Show()
        PictureBox2.Show()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()
        PictureBox6.Hide()
        PictureBox7.Show()
        PictureBox8.Hide()
        PictureBox9.Hide()
        PictureBox10.Hide()
    End Sub
End Class
