''' <summary>
''' Checks that the built program starts under mono and stays running for five seconds, and that
''' each of four named buttons moves the shown form thirty pixels per click.
''' </summary>
Public Class Form1Tests
    <Fact>
    Public Sub StartOpensTheProgramAndKeepsItRunning()
        Dim program = Diagnostics.Process.Start("mono", """" & GetType(Form1).Assembly.Location & """")
        Try
            ' WaitForExit returns False if the process is still running after 5000 ms, so the test
            ' passes.
            Assert.False(program.WaitForExit(5000), "the program ended on its own at start")
        Finally
            ' Kill is only called on a live process, because killing an exited one throws.
            If Not program.HasExited Then program.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub EachButtonMovesTheWindowThirtyPixelsItsWay()
        Using form As New Form1()
            form.Show()
            Dim click = Sub(name As String) CType(form.Controls(name), Windows.Forms.Button).PerformClick()
            Dim top = form.Top, left = form.Left
            click("Button1h")
            Assert.Equal(top - 30, form.Top)
            click("Buttonb")
            ' Two clicks down, after one click up, leave the form 30 pixels below where it
            ' started.
            click("Buttonb")
            Assert.Equal(top + 30, form.Top)
            click("Buttond")
            Assert.Equal(left + 30, form.Left)
            click("Buttong")
            click("Buttong")
            Assert.Equal(left - 30, form.Left)
            ' The left and right clicks must leave Top where it was.
            Assert.Equal(top + 30, form.Top)
        End Using
    End Sub
End Class
