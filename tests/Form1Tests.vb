Option Explicit On
' Runs the form's jobs as the program does: Form1 shown (on Xvfb), inputs typed, buttons clicked.
Public Class Form1Tests
    ''' <summary>
    ''' Output control names in the same order as the expected values in
    ''' ComputeShowsLinearAndThirdOrder: the four linear results, then the four third-order ones.
    ''' </summary>
    Private Shared ReadOnly Outputs As String() = {"Length", "Freq", "Velocity", "Group", "Length3", "Freq3", "Velocity3", "Group3"}

    ''' <summary>
    ''' Fills the three inputs by control name and clicks Button1, then returns the form still open,
    ''' so the caller must close it.
    ''' </summary>
    Private Function Compute(d As String, T As String, H As String) As Form1
        Dim form As New Form1()
        form.Show()
        form.Controls("Depth").Text = d
        form.Controls("Period").Text = T
        form.Controls("Height").Text = H
        CType(form.Controls("Button1"), Button).PerformClick()
        Return form
    End Function

    Private Function Shown(form As Form1) As String()
        ' Reads the outputs in Outputs order, so the result compares element by element with an
        ' expected array.
        Return Array.ConvertAll(Outputs, Function(name) form.Controls(name).Text)
    End Function

    <Fact>
    Public Sub StartOpensForm1()
        Assert.Same(GetType(Form1), GetType(Form1).Assembly.EntryPoint.DeclaringType)
        Dim form As New Form1()
        form.Show()
        Assert.True(form.Visible)
        Assert.Equal("Form1", form.Text)
        form.Close()
    End Sub

    <Theory>
    <InlineData("10", "8", "2", "70.898", "0.089", "8.862", "7.180", "71.959", "0.087", "8.995", "7.323")>
    <InlineData("50", "10", "3", "151.298", "0.042", "15.130", "8.553", "151.850", "0.041", "15.185", "8.595")>
    Public Sub ComputeShowsLinearAndThirdOrder(d As String, T As String, H As String, ParamArray expected As String())
        Dim form As Form1 = Compute(d, T, H)
        Assert.Equal(expected, Shown(form))
        form.Close()
    End Sub

    <Fact>
    Public Sub BlankInputShowsMessageAndKeepsOutputs()
        Dim form As Form1 = Compute("10", "8", "2")
        Dim before As String() = Shown(form)
        ' closes the message box that the click shows
        Dim messages As Integer = 0
        ' The click blocks while its message is open, so this timer counts and closes each open
        ' form that is not a Form1.
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    For Each open As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                        If TypeOf open IsNot Form1 Then messages += 1 : open.Close()
                                    Next
                                End Sub
        closer.Start()
        form.Controls("Period").Text = " "
        CType(form.Controls("Button1"), Button).PerformClick()
        closer.Stop()
        Assert.Equal(1, messages)
        ' A rejected input leaves the earlier results in place.
        Assert.Equal(before, Shown(form))
        form.Close()
    End Sub

    <Fact>
    Public Sub ResetSetsEveryFieldToSpace()
        Dim form As Form1 = Compute("10", "8", "2")
        CType(form.Controls("Button2"), Button).PerformClick()
        For Each name As String In Outputs.Concat({"Depth", "Period", "Height"})
            Assert.Equal(" ", form.Controls(name).Text)
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub WaveRules()
        ' H = 0: the third order is the linear solution
        Dim wave As New Wave()
        wave.Newton(10, 8)
        ' With H = 0 the amplitude is zero, so Omega2 reduces to the linear relation and Newton3,
        ' starting from k, ends at the same root.
        wave.Newton3(0, 8, wave.kd, wave.k, wave.C)
        Assert.Equal(wave.k, wave.k3, 9)
        Assert.Equal(wave.Cg, wave.Cg3, 9)
        ' deep water: L = g T^2 / 2 pi
        wave.Newton(100, 5)
        ' At d = 100 and T = 5, L ≈ 39.0 m and kd ≈ 16, so tanh(kd) equals 1 well within six
        ' places.
        Assert.Equal(9.81 * 25 / (2 * Math.PI), wave.L, 6)
        ' shallow water: C = sqrt(g d)
        wave.Newton(0.5, 20)
        ' At d = 0.5 and T = 20, kd ≈ 0.07 and tanh(kd) < kd, so C falls just below sqrt(g d).
        Assert.InRange(wave.C / Math.Sqrt(9.81 * 0.5), 0.99, 1.0)
        ' a wave too high for its depth has no third-order solution: NaN, and no endless loop
        wave.Newton(3, 12)
        ' Solve stops after 100 iterations with NaN, and the 10-second wait fails the test rather
        ' than letting it hang.
        Assert.True(Task.Run(Sub() wave.Newton3(2, 12, wave.kd, wave.k, wave.C)).Wait(10000))
        Assert.True(Double.IsNaN(wave.k3))
    End Sub
End Class
