''' <summary>
''' Exercises Form1 end to end through its controls: Compute shows a new form, types the scale and
''' density inputs, and clicks Button1, and each test then reads the resulting text boxes. Controls
''' are found by their Name through Box, and Button2 acts as the reset.
''' </summary>
Public Class Form1Tests
    ''' <summary>
    ''' The order matches the expected array in ComputeFillsEveryRatioBox, which compares the two
    ''' position by position.
    ''' </summary>
    Private ReadOnly RatioNames As String() =
        {"RatioV", "RatioT", "RatioQ", "RatioA", "RatioS", "RatioF", "RatioP", "RatioM", "RatioE", "RatioW", "RatioN"}

    Private Shared Function Box(form As Form, name As String) As Control
        ' The string indexer searches only the form's direct children by Name, so a control inside
        ' a container would come back as Nothing.
        Return form.Controls(name)
    End Function

    ' Starts Form1 as the program does, fills the inputs and clicks the compute button.
    Private Shared Function Compute(scaleL As String, scaleY As String, Optional densityP As String = "1.01") As Form1
        Dim form As New Form1()
        ' PerformClick does nothing unless the button can be selected, which needs a visible form.
        form.Show()
        Box(form, "ScaleL").Text = scaleL
        Box(form, "ScaleY").Text = scaleY
        Box(form, "DensityP").Text = densityP
        CType(Box(form, "Button1"), Button).PerformClick()
        Return form
    End Function

    <Fact>
    Public Sub ComputeFillsEveryRatioBox()
        Using form = Compute("100", "25", "1.03")
            Dim expected As String() = {"5.00000", "20.00000", "12500.00000", "0.25000", "254950.49505", "254950.49505",
                                        "25.49505", "1274752.47525", "6373762.37624", "318688.11881", "0.85499"}
            For i = 0 To RatioNames.Length - 1
                Assert.Equal(expected(i), Box(form, RatioNames(i)).Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub EqualScalesTakeTheOtherManningBranch()
        Using form = Compute("64", "64")
            Assert.Equal("2.00000", Box(form, "RatioN").Text)
        End Using
    End Sub

    <Fact>
    Public Sub ResetClearsBoxesAndRestoresDensities()
        Using form = Compute("100", "25", "1.03")
            ' DensityM is changed first so the test proves that reset restores it rather than
            ' leaving it unchanged.
            Box(form, "DensityM").Text = "1.00"
            CType(Box(form, "Button2"), Button).PerformClick()
            For Each name In RatioNames.Concat({"ScaleL", "ScaleY"})
                Assert.Equal("", Box(form, name).Text)
            Next
            Assert.Equal("1.01", Box(form, "DensityP").Text)
            Assert.Equal("1.01", Box(form, "DensityM").Text)
        End Using
    End Sub

    <Fact>
    Public Sub ComputeAfterResetReportsBlankScales()
        Using form = Compute("100", "25")
            CType(Box(form, "Button2"), Button).PerformClick()
            Dim dialogs = 0
            ' This is a Windows Forms timer, so Tick runs on the UI thread only while a modal
            ' dialog inside PerformClick pumps messages.
            Dim closer As New Timer With {.Interval = 200}
            AddHandler closer.Tick, Sub()
                                        For Each open In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot form).ToList()
                                            dialogs += 1
                                            open.Close()
                                        Next
                                    End Sub
            closer.Start()
            CType(Box(form, "Button1"), Button).PerformClick()
            ' Stopping right after the click keeps later ticks from closing forms or changing the
            ' count.
            closer.Stop()
            Assert.Equal(1, dialogs)
            Assert.Equal("", Box(form, "RatioV").Text)
        End Using
    End Sub
End Class
