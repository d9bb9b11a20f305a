''' <summary>
''' Turns three include paths typed into the header, side and main boxes into an HTML page of
''' server-side include directives, shown in the output box. Generating overwrites earlier output,
''' and the exit button ends the application.
''' </summary>
Public Class frmshtml

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub cmdexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdexit.Click
        Application.Exit()
    End Sub

    Private Sub cmdGen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGen.Click
        Dim header As String = txtheader.Text
        Dim side As String = txtside.Text
        Dim main As String = txtmain.Text
        ' Plain assignment resets the output, so repeated clicks don't pile up; Chr(34) supplies
        ' quotes, and spaces land inside them, so header "top.htm" becomes virtual= " top.htm ".
        txtout.Text = "<html><head></head><body><table width= " & Chr(34) & " 900 " & Chr(34) & " border= " & Chr(34) & " 0 " & Chr(34) & " >" + _
        "<tbody><tr><td><!--#include virtual= " & Chr(34) & " " + header + " " & Chr(34) & " --></td></tr></table></br>"
        ' Appends to the text built above, starting the second table with the side include in a
        ' 15% cell.
        txtout.Text = txtout.Text + System.Environment.NewLine + "<table width= " & Chr(34) + " 900 " & Chr(34) & " >" + _
        "<tbody><tr><td valign= " & Chr(34) & " top " & Chr(34) & " align= " & Chr(34) & " middle " & Chr(34) & " width= " & _
        Chr(34) & " 15% " & Chr(34) & " border= " & Chr(34) & " 0 " & Chr(34) & " ><!--#include virtual= " & Chr(34) & " " & side & " " & Chr(34) & " --></td>"
        ' Adds the 70% main cell and closes both elements.
        txtout.Text = txtout.Text + System.Environment.NewLine + "<td valign=top align= " & Chr(34) & " left " & Chr(34) & " width= " & _
        Chr(34) & " 70% " & Chr(34) & " >" + _
        "<!--#include virtual= " & Chr(34) & " " + main + " " & Chr(34) & " --></td></tbody></table></body></html>"


    End Sub

    Private Sub txtheader_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtheader.TextChanged

    End Sub
End Class
