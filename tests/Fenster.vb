Imports System.Globalization
Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms

<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens frmKoerper as the program does (through My.MyApplication.OnCreateMainForm), shown, with
''' the de-DE culture in which the program reads and writes the decimal comma.
''' </summary>
Public MustInherit Class Fenster
    Implements IDisposable

    Friend ReadOnly f As frmKoerper

    Private Class Programmstart
        Inherits Global.Koerperberechnung.My.MyApplication
        Function Hauptfenster() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    Protected Sub New()
        CultureInfo.DefaultThreadCurrentCulture = New CultureInfo("de-DE")
        Thread.CurrentThread.CurrentCulture = CultureInfo.DefaultThreadCurrentCulture
        f = CType(New Programmstart().Hauptfenster(), frmKoerper)
        f.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        f.Dispose()
    End Sub

    ''' <summary>Raises KeyPress on the box as the control does and returns the KeyChar that stays.</summary>
    Protected Shared Function Taste(box As TextBox, zeichen As Char) As Char
        Dim e As New KeyPressEventArgs(zeichen)
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {e})
        Return e.KeyChar
    End Function
End Class
