<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Two tests use the shared default Form1 and Form3 instances, and the assembly attribute above
''' stops the tests from running in parallel.
''' </summary>
Public Class FormTests
    ' Under Mono, PerformClick does nothing on a form that has not been shown: raising OnClick runs
    ' the form's own Handles wiring.
    Private Shared Sub Click(ByVal button As Button)
        ' OnClick is protected, so reflection with the Instance and NonPublic flags finds it, and
        ' it is invoked with EventArgs.Empty as its only argument.
        GetType(Button).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(button, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub ContinueShowsMainWindowAndHidesOpeningForm()
        Dim opening As New Form2()
        Click(opening.Button1)
        ' This reads the default instance, so it passes only if the click shows that shared Form1
        ' and not a new one.
        Assert.True(Global.FourierSimulations.My.MyProject.Forms.Form1.Visible)
        Assert.False(opening.Visible)
    End Sub

    Private Shared Function Picture(ByVal main As Form1) As Byte()
        Dim stream As New MemoryStream()
        ' The image exists only after Show raises Load, which DrawSeries handles; saving as PNG
        ' lets two drawings be compared as whole byte arrays.
        main.PictureBox1.Image.Save(stream, Imaging.ImageFormat.Png)
        Return stream.ToArray()
    End Function

    <Fact>
    Public Sub MainWindowSumsEachWaveformAndRedrawsOnChange()
        Dim main As New Form1()
        ' Away from the jumps: the square at its top, the triangle, trapezoid and sawtooth half way up.
        Assert.InRange(main.PartialSum(1, 50, Math.PI / 2), 0.97, 1.03)
        Assert.InRange(main.PartialSum(2, 50, Math.PI / 4), 0.47, 0.53)
        Assert.InRange(main.PartialSum(3, 50, Math.PI / 8), 0.47, 0.53)
        ' The sawtooth series sums to x/π between -π and π, so π/2 gives 0.5.
        Assert.InRange(main.PartialSum(4, 50, Math.PI / 2), 0.47, 0.53)
        ' Even harmonics add nothing to the square wave.
        Assert.Equal(main.PartialSum(1, 3, 1), main.PartialSum(1, 4, 1))

        main.Show()
        Dim square() As Byte = Picture(main)
        ' Setting Checked raises CheckedChanged, which DrawSeries handles, so the picture is
        ' redrawn before the next read.
        main.RadioButton4.Checked = True
        Dim sawtooth() As Byte = Picture(main)
        Assert.NotEqual(square, sawtooth)
        main.NumericUpDown1.Value = 20
        Assert.NotEqual(sawtooth, Picture(main))
        main.Hide()
    End Sub

    <Fact>
    Public Sub FormulasWindowShowsTheChosenWaveformAndKeepsIt()
        Dim main As New Form1()
        Click(main.Button1)
        ' Form1's Button1 calls Form3.Show() on this default instance, so this is the window just
        ' opened.
        Dim formulas As Form3 = Global.FourierSimulations.My.MyProject.Forms.Form3
        Assert.True(formulas.Visible)
        Dim boxes() As PictureBox = {formulas.PictureBox1, formulas.PictureBox2, formulas.PictureBox3, formulas.PictureBox4, formulas.PictureBox5,
                                     formulas.PictureBox6, formulas.PictureBox7, formulas.PictureBox8, formulas.PictureBox9, formulas.PictureBox10}
        Dim shown As Func(Of String) = Function() String.Join(",", From i In Enumerable.Range(0, 10) Where boxes(i).Visible Select i + 1)
        ' "1,2,7" before any change means the first waveform is selected when Form3 opens.
        Assert.Equal("1,2,7", shown())
        formulas.RadioButton2.Checked = True
        Assert.Equal("3,8", shown())
        formulas.RadioButton4.Checked = True
        Assert.Equal("5,6,10", shown())
        formulas.RadioButton1.Checked = True
        Assert.Equal("1,2,7", shown())
        formulas.RadioButton3.Checked = True
        Assert.Equal("4,9", shown())

        Click(formulas.Button1)
        Assert.False(formulas.Visible)
        ' Reopening shows the same default instance, so the waveform chosen before closing stays
        ' checked.
        Click(main.Button1)
        Assert.True(formulas.RadioButton3.Checked)
        Assert.Equal("4,9", shown())
        formulas.Hide()
    End Sub
End Class
