''' <summary>
''' Drives the real Form1 as a user would: fills the input boxes and clicks its buttons.
''' Expected values are worked out from the hydrostatic formulas, G = 10.1.
''' </summary>
Public Class Form1Tests
    ''' <summary>
    ''' The order of Inputs decides which positional value Compute writes into which box. For
    ''' example, Compute(form, "2", "3", "1.5", "0.5") sets Diameter to 2, Width to 3, Depth1 to 1.5
    ''' and Depth2 to 0.5.
    ''' </summary>
    Private Shared ReadOnly Inputs As String() = {"Diameter", "Width", "Depth1", "Depth2"}
    ''' <summary>
    ''' Expected arrays in the tests are compared position by position against these names, so
    ''' reordering here means reordering every matching expected array.
    ''' </summary>
    Private Shared ReadOnly Upstream As String() = {"TotalForce1", "ActD1", "PressureV1", "PressurH1", "Angle1", "Totalpressure1", "Distance1"}
    Private Shared ReadOnly Downstream As String() = {"TotalForce2", "ActD2", "PressureV2", "PressurH2", "Angle2", "Totalpressure2", "Distance2"}
    ''' <summary>
    ''' These labels belong to the downstream column and are checked together with its result boxes
    ''' when the column is hidden or shown.
    ''' </summary>
    Private Shared ReadOnly DownstreamLabels As String() = {"Label21", "Label24", "Label23", "Label22", "Label20", "Label19", "Label18", "Label14"}
    Private Shared ReadOnly Combined As String() = {"Totalpressure", "Angle", "Distance"}

    ''' <summary>
    ''' The form is shown so that Visible reflects the form's own settings, because controls on a
    ''' hidden form always report Visible as False.
    ''' </summary>
    Private Shared Function Shown() As Form1
        Dim form As New Form1()
        form.Show()
        Return form
    End Function

    Private Shared Function Texts(form As Form, names As String()) As String()
        ' The Controls indexer searches only direct children by name. A missing name gives
        ' Nothing, and reading its Text throws.
        Return Array.ConvertAll(names, Function(n As String) form.Controls(n).Text)
    End Function

    ''' <summary>
    ''' values needs at least as many entries as Inputs. Fewer throws IndexOutOfRangeException, and
    ''' any extras are ignored.
    ''' </summary>
    Private Shared Sub Compute(form As Form, ParamArray values As String())
        For i As Integer = 0 To Inputs.Length - 1
            form.Controls(Inputs(i)).Text = values(i)
        Next
        ' PerformClick runs the click handler before returning, so results are already in place
        ' when Compute ends.
        CType(form.Controls("Button4"), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub StartShowsWindowWithPicture()
        Using form As Form1 = Shown()
            Assert.True(form.Visible)
            Assert.NotNull(CType(form.Controls("PictureBox1"), PictureBox).Image)
        End Using
    End Sub

    <Fact>
    Public Sub ComputeFillsUpstreamDownstreamAndCombined()
        Using form As Form1 = Shown()
            Compute(form, "2", "3", "1.5", "0.5")
            Assert.Equal({"0.45", "1.00", "38.29", "34.09", "48.32", "51.26", "1.25"}, Texts(form, Upstream))
            Assert.Equal({"0.34", "0.33", "9.30", "3.79", "67.85", "10.05", "0.43"}, Texts(form, Downstream))
            Assert.Equal({"56.42", "57.52", "1.34"}, Texts(form, Combined))
            ' The second run on the same form with equal depths checks that PressureV2 is
            ' recomputed rather than left over from the first run.
            Compute(form, "2", "3", "2", "2")
            Assert.Equal("47.60", form.Controls("PressureV2").Text)
        End Using
    End Sub

    <Fact>
    Public Sub ZeroDownstreamDepthHidesDownstreamColumnUntilWaterReturns()
        Using form As Form1 = Shown()
            Compute(form, "2", "3", "2", "0")
            For Each name As String In Downstream.Concat(DownstreamLabels)
                ' Passing the name as the message makes a failure report which control was wrong.
                Assert.False(form.Controls(name).Visible, name)
            Next
            Assert.Equal({"47.60", "60.60", "77.06"}, Texts(form, {"PressureV1", "PressurH1", "Totalpressure1"}))
            ' The same form is reused to show that a later nonzero depth restores the column.
            Compute(form, "2", "3", "2", "0.5")
            For Each name As String In Downstream.Concat(DownstreamLabels)
                Assert.True(form.Controls(name).Visible, name)
            Next
            Assert.Equal("9.30", form.Controls("PressureV2").Text)
        End Using
    End Sub

    <Fact>
    Public Sub ClearEmptiesInputsAndResults()
        Using form As Form1 = Shown()
            Compute(form, "2", "3", "1.5", "0.5")
            CType(form.Controls("Button2"), Button).PerformClick()
            For Each names As String() In {Inputs, Upstream, Downstream, Combined}
                Assert.All(Texts(form, names), Sub(t As String) Assert.Equal("", t))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub BlankInputShowsMessageAndComputesNothing()
        ' Tick has to fire while the message box's modal loop is pumping messages, because Compute
        ' does not return until that box closes.
        Using form As Form1 = Shown(), closer As New Timer() With {.Interval = 200}
            ' Under Mono the message box is an open form; the timer counts and closes it.
            Dim messages As Integer = 0
            AddHandler closer.Tick, Sub()
                                        ' ToArray takes a snapshot before closing anything, since
                                        ' closing changes OpenForms during enumeration. The test's
                                        ' own form is excluded.
                                        For Each open As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot form).ToArray()
                                            messages += 1
                                            open.Close()
                                        Next
                                    End Sub
            closer.Start()
            Compute(form, "2", "", "1.5", "0.5")
            Assert.Equal(1, messages)
            Assert.All(Texts(form, Upstream), Sub(t As String) Assert.Equal("", t))
        End Using
    End Sub
End Class
