''' <summary>
''' Tests Form1 by driving its controls by name: they type into the five input boxes, press Button1
''' or Button2 with PerformClick, and compare the ten ratio boxes joined in a fixed order. Forms the
''' code under test opens, such as the startup form or a dialog, are caught by an Application.Idle
''' handler that reads and closes the first one, so the modal loop returns. Each test disposes its
''' form through Using.
''' </summary>
Public Class Form1Tests
    ''' <summary>
    ''' The ratio boxes are joined in this order, so the expected strings in
    ''' ComputeWritesTheTenRatios list their values in the same order.
    ''' </summary>
    Private ReadOnly Ratios As String() = {"RatioV", "RatioT", "RatioQ", "RatioA", "RatioS", "RatioF", "RatioP", "RatioM", "RatioE", "RatioW"}

    ' PerformClick fires only on a visible button, so the form is shown as the program shows it.
    Private Shared Function ShownForm() As Form1
        Dim form As New Form1()
        form.Show()
        Return form
    End Function

    Private Shared Sub Type(form As Form1, lr As String, sigmaP As String, sigmaM As String, rhoP As String, rhoM As String)
        form.Controls("ScaleL").Text = lr
        form.Controls("TensionP").Text = sigmaP
        form.Controls("TensionM").Text = sigmaM
        form.Controls("DensityP").Text = rhoP
        form.Controls("DensityM").Text = rhoM
    End Sub

    Private Shared Sub Click(form As Form1, button As String)
        DirectCast(form.Controls(button), Button).PerformClick()
    End Sub

    ' Runs a modal loop, reads the first form other than skip that it shows, and closes that form.
    Private Shared Function ReadFormShownDuring(run As Action, read As Func(Of Form, String), Optional skip As Form = Nothing) As String
        Dim result As String = Nothing
        Dim readAndClose As EventHandler =
            Sub(sender, e)
                ' Passing skip keeps the test's own form out, so the dialog is read instead of the
                ' form that opened it.
                Dim shown = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f IsNot skip)
                ' Only the first form is read; later Idle events find result set and do nothing.
                If result Is Nothing AndAlso shown IsNot Nothing Then
                    result = read(shown)
                    shown.Close()
                End If
            End Sub
        AddHandler Application.Idle, readAndClose
        Try
            run()
        Finally
            RemoveHandler Application.Idle, readAndClose
        End Try
        ' This is Nothing when no other form appeared during run.
        Return result
    End Function

    <Fact>
    Public Sub StartOpensForm1WithDensitiesAt101()
        ' Invoking the entry point runs the program's own loop, which returns once the handler
        ' closes the form it opened.
        Dim opened = ReadFormShownDuring(
            Sub() GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, Nothing),
            Function(f) f.GetType().FullName & " " & f.Controls("DensityP").Text & " " & f.Controls("DensityM").Text)
        Assert.Equal("WeberNumber.Form1 1.01 1.01", opened)
    End Sub

    <Theory>
    <InlineData("25", "0.073", "0.073", "1.01", "1.01",
                "0.20000 125.00000 125.00000 0.00160 15625.00000 25.00000 0.04000 3125.00000 625.00000 5.00000")>
    <InlineData("10", "0.146", "0.073", "0.505", "1.01",
                "0.63246 15.81139 63.24555 0.04000 500.00000 20.00000 0.20000 316.22777 200.00000 12.64911")>
    Public Sub ComputeWritesTheTenRatios(lr As String, sigmaP As String, sigmaM As String, rhoP As String, rhoM As String, expected As String)
        Using form = ShownForm()
            Type(form, lr, sigmaP, sigmaM, rhoP, rhoM)
            Click(form, "Button1")
            Assert.Equal(expected, String.Join(" ", Ratios.Select(Function(name) form.Controls(name).Text)))
        End Using
    End Sub

    <Fact>
    Public Sub ResetEmptiesRatiosAndInputsAndRestoresDensities()
        Using form = ShownForm()
            Type(form, "10", "0.146", "0.073", "0.505", "2")
            Click(form, "Button1")
            Click(form, "Button2")
            For Each name In Ratios.Concat({"ScaleL", "TensionP", "TensionM"})
                Assert.Equal("", form.Controls(name).Text)
            Next
            Assert.Equal("1.01", form.Controls("DensityP").Text)
            Assert.Equal("1.01", form.Controls("DensityM").Text)
        End Using
    End Sub

    <Fact>
    Public Sub ComputeWithEmptyLengthScaleReportsItAndLeavesRatios()
        Using form = ShownForm()
            Type(form, "25", "0.073", "0.073", "1.01", "1.01")
            Click(form, "Button1")
            ' The earlier successful compute fills the ratios, so the asserts below can show the
            ' failed compute left them unchanged.
            form.Controls("ScaleL").Text = ""
            ' The dialog's title is compared, not its message.
            Assert.Equal("計算", ReadFormShownDuring(Sub() Click(form, "Button1"), Function(f) f.Text, form))
            Assert.Equal("0.20000", form.Controls("RatioV").Text)
            Assert.Equal("5.00000", form.Controls("RatioW").Text)
        End Using
    End Sub
End Class
