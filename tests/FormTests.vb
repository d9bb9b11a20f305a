''' <summary>
''' Drives the generator form only through its named controls. The first test clicks cmdGen twice,
''' clearing the main box between clicks, and expects exactly three lines in txtout, so the second
''' click replaces the output rather than appending to it. The second starts the program's entry
''' point on its own thread, waits for a form, clicks cmdexit, and expects the thread to end.
''' </summary>
Public Class FormTests

    <Fact>
    Public Sub GeneratorWritesTheThreeIncludeLinesAndASecondClickReplacesThem()
        Using form As New sgenerator.frmshtml()
            form.Show()
            form.Controls("txtheader").Text = "top.html"
            form.Controls("txtside").Text = "menu.html"
            form.Controls("txtmain").Text = "home.html"
            Dim generate As Button = form.Controls("cmdGen")
            generate.PerformClick()
            form.Controls("txtmain").Text = ""
            generate.PerformClick()
            ' The third line keeps the quotes and spaces around the now-empty include path.
            Assert.Equal(New String() {
                "<html><head></head><body><table width= "" 900 "" border= "" 0 "" ><tbody><tr><td><!--#include virtual= "" top.html "" --></td></tr></table></br>",
                "<table width= "" 900 "" ><tbody><tr><td valign= "" top "" align= "" middle "" width= "" 15% "" border= "" 0 "" ><!--#include virtual= "" menu.html "" --></td>",
                "<td valign=top align= "" left "" width= "" 70% "" ><!--#include virtual= ""  "" --></td></tbody></table></body></html>"},
                CType(form.Controls("txtout"), TextBox).Lines)
        End Using
    End Sub

    <Fact>
    Public Sub ProgramStartsTheFormAndExitEndsIt()
        Dim program As New Thread(Sub() GetType(sgenerator.frmshtml).Assembly.EntryPoint.Invoke(Nothing, Nothing))
        ' Windows Forms needs a single-threaded apartment for its message loop.
        program.SetApartmentState(ApartmentState.STA)
        program.Start()
        Dim started As DateTime = DateTime.Now
        While Application.OpenForms.Count = 0 AndAlso DateTime.Now - started < TimeSpan.FromSeconds(30)
            Thread.Sleep(100)
        End While
        Dim form As Form = Application.OpenForms(0)
        Assert.Equal("SHTML Generator", form.Text)
        ' Invoke runs the click on the thread that owns the form.
        form.Invoke(Sub() CType(form.Controls("cmdexit"), Button).PerformClick())
        Assert.True(program.Join(TimeSpan.FromSeconds(30)))
    End Sub

End Class
