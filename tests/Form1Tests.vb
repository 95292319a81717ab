''' <summary>
''' Tests drive Form1 through its controls as a user would. OpenForm shows the form and fills the
''' input boxes in order, Click presses a named button, and each test then reads the boxes listed in
''' Inputs and Results. Button1 fills the results, and Button2 empties every box.
''' </summary>
Public Class Form1Tests
    Private ReadOnly Inputs As String() = {"WheightUnder", "PeriodUnder", "Wind", "Distance"}
    Private ReadOnly Results As String() = {"WSwell", "PeriodSwell", "tarrive"}

    ' Shown as the program shows it: a hidden form's buttons ignore PerformClick.
    Private Function OpenForm(ParamArray values As String()) As Form1
        Dim form As New Form1
        form.Show()
        For i = 0 To values.Length - 1
            ' Values go to Inputs by position: fewer values leave later boxes untouched, and more
            ' than four run past the array.
            form.Controls(Inputs(i)).Text = values(i)
        Next
        Return form
    End Function

    Private Sub Click(form As Form1, name As String)
        ' Throws if the named control is missing or is not a Button.
        CType(form.Controls(name), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub ComputeShowsSwellHeightPeriodAndArrival()
        Using form = OpenForm("3", "8", "20", "500")
            Click(form, "Button1")
            Assert.Equal({"0.63", "10.70", "16.63"}, Results.Select(Function(n) form.Controls(n).Text).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub ResetEmptiesAllBoxes()
        Using form = OpenForm("3", "8", "20", "500")
            Click(form, "Button1")
            Click(form, "Button2")
            Assert.All(Inputs.Concat(Results), Sub(n) Assert.Equal("", form.Controls(n).Text))
        End Using
    End Sub

    <Fact>
    Public Sub ComputeWithAnEmptyBoxSaysSoAndShowsNoResult()
        ' The timer ticks on the UI thread, so it still fires while a modal window opened by the
        ' click blocks. It closes that window so the click can return.
        Using form = OpenForm("3", "8", "", "500"), closer As New Timer With {.Interval = 300}
            Dim shown As Form = Nothing
            AddHandler closer.Tick, Sub()
                                        shown = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f IsNot form)
                                        shown?.Close()
                                    End Sub
            closer.Start()
            Click(form, "Button1")
            ' Passing needs a second form to have been open at some tick.
            Assert.NotNull(shown)
            Assert.All(Results, Sub(n) Assert.Equal("", form.Controls(n).Text))
        End Using
    End Sub
End Class
