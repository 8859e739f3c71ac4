Imports System.IO
Imports Xunit

''' <summary>
''' Checks that Demo1 opens visible with its title and an icon of its own, and that clicking its
''' eight on/off buttons in order writes coils 1 to 4. Each button pair sets its coil to 1 and then
''' to 0. UserSetCoil prints each write to the console, and the test captures and compares that
''' output.
''' </summary>
Public Class Demo1Tests

    <Fact>
    Public Sub StartShowsTheWindowWithItsIcon()
        Using form As New Demo1
            form.Show()
            Assert.True(form.Visible)
            Assert.Equal("VB.NET DEMO 1", form.Text)
            Using plain As New System.Windows.Forms.Form
                ' Comparing with a plain new form's icon shows that Demo1 sets its own icon.
                Assert.NotSame(plain.Icon, form.Icon)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub EachOnOffButtonWritesItsRowsCoil()
        Dim written As New StringWriter
        Dim standardOutput As TextWriter = Console.Out
        Using form As New Demo1
            form.Show()
            ' Output is redirected only after Show, so only the button clicks are captured.
            Console.SetOut(written)
            Try
                For Each button In {form.Button1, form.Button2, form.Button3, form.Button4,
                                    form.Button5, form.Button6, form.Button7, form.Button8}
                    button.PerformClick()
                Next
            Finally
                ' Restoring the console in Finally keeps later tests from writing into this buffer
                ' if a click throws.
                Console.SetOut(standardOutput)
            End Try
        End Using
        ' RemoveEmptyEntries drops the blank piece left after the final WriteLine's newline.
        Assert.Equal({"Coil 1 = 1", "Coil 1 = 0", "Coil 2 = 1", "Coil 2 = 0",
                      "Coil 3 = 1", "Coil 3 = 0", "Coil 4 = 1", "Coil 4 = 0"},
                     written.ToString().Split({Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries))
    End Sub

End Class
