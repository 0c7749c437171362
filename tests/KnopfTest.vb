Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

Public Class KnopfTest
    Inherits Fenster

    ''' <summary>
    ''' Clicks the button and, from a timer inside the box's modal loop, reads the caption and the
    ''' text of the message box it shows (Mono's box keeps the text in msgbox_text), then closes it.
    ''' </summary>
    Private Function Meldung(knopf As Button) As String()
        Dim gelesen As String() = Nothing
        Dim uhr As New Timer With {.Interval = 200}
        AddHandler uhr.Tick, Sub()
                                 For Each box As Form In Application.OpenForms
                                     If box IsNot f Then
                                         uhr.Stop()
                                         Dim text = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                         gelesen = {box.Text, CStr(text?.GetValue(box))}
                                         box.Close()
                                         Exit For
                                     End If
                                 Next
                             End Sub
        uhr.Start()
        knopf.PerformClick()
        uhr.Dispose()
        Return gelesen
    End Function

    <Fact>
    Public Sub InfoNamesTheProgramAndItsCopyright()
        Dim box = Meldung(f.btInfo)
        Assert.Equal("Info", box(0))
        Assert.Equal(f.Text & vbCrLf & "© N0CALL 2018", box(1))
    End Sub

    <Fact>
    Public Sub HilfeExplainsTheWindow()
        Dim box = Meldung(f.btHelp)
        Assert.Equal("Hilfe", box(0))
        Assert.Contains("Komma", box(1))
        Assert.Contains("h>R", box(1))
    End Sub
End Class
