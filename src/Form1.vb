Public Class Form1
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form3.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        End
    End Sub

    ''' <summary>
    ''' Form2 stays hidden behind this window, so closing it ends the program.
    ''' </summary>
    Private Sub Form1_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        End
    End Sub

    ''' <summary>
    ''' Partial sum, for n = 1 to the number of harmonics, of the Fourier series of the waveform (1 square, 2 triangle,
    ''' 3 trapezoidal, 4 sawtooth) of amplitude 1 at x = wt.
    ''' </summary>
    Function PartialSum(ByVal waveform As Integer, ByVal harmonics As Integer, ByVal x As Double) As Double
        ' The trapezoid rises over an eighth of the period.
        Dim a As Double = Math.PI / 4
        Dim sum As Double = 0
        For n As Integer = 1 To harmonics
            If waveform = 4 Then
                sum += 2 / Math.PI * (-1) ^ (n + 1) * Math.Sin(n * x) / n
            ElseIf n Mod 2 = 1 Then
                Select Case waveform
                    Case 1
                        sum += 4 / Math.PI * Math.Sin(n * x) / n
                    Case 2
                        sum += 8 / Math.PI ^ 2 * (-1) ^ ((n - 1) / 2) * Math.Sin(n * x) / n ^ 2
                    Case 3
                        sum += 4 / (Math.PI * a) * Math.Sin(n * a) * Math.Sin(n * x) / n ^ 2
                End Select
            End If
        Next
        Return sum
    End Function

    ''' <summary>
    ''' Draws the partial sum of the chosen waveform over two periods.
    ''' </summary>
    Private Sub DrawSeries(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load, _
            RadioButton1.CheckedChanged, RadioButton2.CheckedChanged, RadioButton3.CheckedChanged, _
            RadioButton4.CheckedChanged, NumericUpDown1.ValueChanged
        Dim waveform As Integer = 1
        If RadioButton2.Checked Then waveform = 2
        If RadioButton3.Checked Then waveform = 3
        If RadioButton4.Checked Then waveform = 4
        Dim picture As New Bitmap(PictureBox1.ClientSize.Width, PictureBox1.ClientSize.Height)
        Dim g As Graphics = Graphics.FromImage(picture)
        Dim middle As Integer = picture.Height \ 2
        Dim points(picture.Width - 1) As PointF
        For i As Integer = 0 To picture.Width - 1
            Dim y As Double = PartialSum(waveform, NumericUpDown1.Value, 4 * Math.PI * i / (picture.Width - 1))
            points(i) = New PointF(i, middle - y * picture.Height * 0.4)
        Next
        g.Clear(Color.White)
        g.DrawLine(Pens.Gray, 0, middle, picture.Width, middle)
        g.DrawLines(Pens.Blue, points)
        g.Dispose()
        PictureBox1.Image = picture
    End Sub
End Class
