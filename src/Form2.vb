' Reads license fields from fourier.dat when the form loads, shows five of them in labels, and
' passes all six with a fixed key to the native license routine in UCADlic.dll. The routine writes
' a verdict string into a StringBuilder. Form2_Load copies that verdict to TextBox1 and branches
' on it to one of the caseN handlers, most of which show a message and end the process.
Imports System.Text
Imports System.Runtime.InteropServices

Public Class Form2
    ''' <summary>
    ''' Declare passes Strings as ANSI by default; result is a buffer the caller allocates and the
    ''' routine fills with its verdict.
    ''' </summary>
    Private Declare Sub license Lib "UCADlic.dll" ( _
        ByVal field1 As String, _
        ByVal field2 As String, _
        ByVal field3 As String, _
        ByVal field4 As String, _
        ByVal field5 As String, _
        ByVal field6 As String, _
        ByVal key As String, _
        ByVal result As StringBuilder)

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form1.Show()
        Me.Hide()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        End
    End Sub

    Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Try
            ' The name is relative, so it resolves against the current working directory; failure
            ' ends the program through case1.
            FileOpen(1, "fourier.dat", OpenMode.Input)
        Catch
            case1()
        End Try

        ' Starts as Fail, so if the routine writes nothing, the text matches no case below and the
        ' form simply stays open.
        Dim result As StringBuilder = New StringBuilder("Fail")
        Dim line0, line1, line2, line3, line4, line5, line6 As String
        Dim password As String = "LICENSE_PASSWORD"
        Try
            line0 = LineInput(1)

            ' The first line is overwritten here and so skipped; the license fields are lines two
            ' through seven.
            line0 = LineInput(1)
            line1 = LineInput(1)

            line2 = LineInput(1)
            line3 = LineInput(1)
            line4 = LineInput(1)
            line5 = LineInput(1)
            ' A file with fewer than eight lines makes LineInput fail at end of file, which goes to
            ' case1.
            line6 = LineInput(1)
        Catch
            case1()
        End Try
        ' line6 is not displayed; it only goes to the routine.
        Label1.Text = line1
        Label3.Text = line2
        Label4.Text = line3
        Label5.Text = line4
        Label6.Text = line5
        Try
            ' A missing DLL or entry point throws, which ends the program through case6.
            license(line1, line2, line3, line4, line5, line6, password, result)
        Catch
            case6()
        End Try
        TextBox1.Text = result.ToString

        FileClose(1)
        Dim testresult As String = TextBox1.Text
        ' Comparison is exact; any other text leaves this form open.
        If testresult = "Case2" Then
            case2()
        ElseIf testresult = "Case3" Then
            case3()
        ElseIf testresult = "Case4" Then
            case4()
        ElseIf testresult = "Case5" Then
            case5()
        End If
    End Sub

    Sub case1()
        MessageBox.Show("License file fourier.dat not found or invalid." + vbCrLf + "It is to be placed in " + _
            "the same folder with the .exe file.", "File not found.", MessageBoxButtons.OK)
        End
    End Sub
    Sub case2()
        MessageBox.Show("License file does not check." + vbCrLf + "Has license file been edited?.", "Bad license file.", MessageBoxButtons.OK)
        End
    End Sub
    ''' <summary>
    ''' Hides both forms but, unlike the other cases, does not end the process.
    ''' </summary>
    Sub case3()
        Me.Hide()
        Form1.Hide()
    End Sub
    ''' <summary>
    ''' Both forms are shown only until End terminates the process.
    ''' </summary>
    Sub case4()
        Me.Show()
        Form1.Show()
        End
    End Sub
    Sub case5()
        MessageBox.Show("Program has failed all tests." + vbCrLf + "Please call CydeTro Design, Inc. immediately.", "Copyright violation.", MessageBoxButtons.OK)
        End
    End Sub
    Sub case6()
        MessageBox.Show("UCADlic.DLL not processed properly." + vbCrLf + "It is to be placed in " + _
        "the same folder with Fourier Simulation.exe.", "File not found.", MessageBoxButtons.OK)
        End
    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click

    End Sub
End Class
