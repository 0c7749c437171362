<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmKoerper
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblUEKZweieck As System.Windows.Forms.Label
    Friend WithEvents lblUBKZweieck As System.Windows.Forms.Label
    Friend WithEvents txtUKZweieck As System.Windows.Forms.TextBox
    Friend WithEvents txtUSeitenflaecheAs As System.Windows.Forms.TextBox
    Friend WithEvents lblUESeitenflaecheAs As System.Windows.Forms.Label
    Friend WithEvents lblUBSeitenflaecheAs As System.Windows.Forms.Label
    Friend WithEvents txtUInnenzylinderAz As System.Windows.Forms.TextBox
    Friend WithEvents lblUEInnenzylinder As System.Windows.Forms.Label
    Friend WithEvents lblUBInnenzylinder As System.Windows.Forms.Label
    Friend WithEvents lblUEr1 As System.Windows.Forms.Label
    Friend WithEvents lblUBr1 As System.Windows.Forms.Label
    Friend WithEvents txtUr1 As System.Windows.Forms.TextBox
    Friend WithEvents lblUEr2 As System.Windows.Forms.Label
    Friend WithEvents lblUBr2 As System.Windows.Forms.Label
    Friend WithEvents txtUr2 As System.Windows.Forms.TextBox
    Friend WithEvents lblZEIAi As System.Windows.Forms.Label
    Friend WithEvents txtZIAi As System.Windows.Forms.TextBox
    Friend WithEvents lblZBIAi As System.Windows.Forms.Label
    Friend WithEvents btHelp As System.Windows.Forms.Button
    Friend WithEvents txtUAi As System.Windows.Forms.TextBox
    Friend WithEvents lblUEAi As System.Windows.Forms.Label
    Friend WithEvents lblUBAi As System.Windows.Forms.Label
    ''' <summary>
    ''' Here the cb prefix names a CheckBox, while cbZKoerper, cbZEinheit and the other Koerper and
    ''' Einheit fields with that prefix are ComboBoxes. Check the declared type before treating a cb
    ''' field as a selection list or as a check state.
    ''' </summary>
    Friend WithEvents cbUHgR As System.Windows.Forms.CheckBox
    Friend WithEvents lblZRkR As System.Windows.Forms.Label
    Friend WithEvents cbUr1 As System.Windows.Forms.CheckBox
    Friend WithEvents cbUGR As System.Windows.Forms.CheckBox
    Friend WithEvents cbUH As System.Windows.Forms.CheckBox
    Friend WithEvents cbUAlpha As System.Windows.Forms.CheckBox
    Friend WithEvents cbUr2 As System.Windows.Forms.CheckBox
    Friend WithEvents cbUKR As System.Windows.Forms.CheckBox
    Friend WithEvents lblImax As System.Windows.Forms.Label
    Friend WithEvents btInfo As System.Windows.Forms.Button

    'Zylinder und Prisma doppelt, da ich der Ansicht bin, dass ein Hohlkörper nicht wirklich kippen kann ohne auf die Seite zu fallen.
    'Sonst wäre Kippen immer vorgesehen und somit wäre es gleich wie beim Kreiszylinder und Prisma, bei denen nur bei den Hohlkörpern kippen vorgesehen ist. Da dieser Hohlkörper nicht wirklich kippen kann, sind sie getrennt und können nicht kippen.
    Public bolZGR As Boolean   'True=Grundkreisradius, False=Grundkreisdurchmesser
    ''' <summary>
    ''' None of these flags has an initializer, so each starts as False. By the notes beside them,
    ''' that selects the diameter or quadrilateral reading until code sets the flag to True. Being
    ''' Public, they can be written from outside this form as well.
    ''' </summary>
    Public bolZKR As Boolean   'True=Kreisradius, False=Kreisdurchmesser (für Kreiszerlegung)
    Public bolZGD As Boolean   'True=Grunddreieck, False=Grundviereck
    Public bolZKD As Boolean   'True=Kreisdreieck, False=Kreisviereck (für Kreiszerlegung)
    Public bolKGR As Boolean   'True=Grundkreisradius, False=Grundkreisdurchmesser
    Public bolKKR As Boolean   'True=Kreisradius, False=Kreisdurchmesser (für Kreiszerlegung)
    Public bolKGD As Boolean   'True=Grunddreieck, False=Grundviereck
    Public bolKKD As Boolean   'True=Kreisdreieck, False=Kreisviereck (für Kreiszerlegung)
    Public bolUGR As Boolean   'True=Grundkreisradius, False=Grundkreisdurchmesser
    Public bolUGD As Boolean   'True=Grunddreieck, False=Grundviereck
    Public bolUKR As Boolean   'True=Kreisradius, False=Kreisdurchmesser (für Kreiszerlegung)
    Public bolUKD As Boolean   'True=Kreisdreieck, False=Kreisviereck (für Kreiszerlegung)
    Public bolUH As Boolean    'True=H, False=b (für Pyramidenstumpf, Körper 23)
    Public bolUr1 As Boolean   'True=r1, False=b
    Public bolUr2 As Boolean   'True=r2, False=Quadratseite b^2  von Körper 25 Pyramidenstumpf
    ''' <summary>
    ''' bolUalpha has no note beside it. Like the others, it starts as False.
    ''' </summary>
    Public bolUalpha As Boolean

    ''' <summary>
    ''' These fields have no initializer either. The Booleans begin as False, and iCBU and iCBUmax
    ''' begin at 0, so any comparison between iCBU and iCBUmax starts with both equal.
    ''' </summary>
    Public bolCBUHgR As Boolean
    Public iCBU As Integer
    Public iCBUmax As Integer
    Public bolCBUGR As Boolean
    Public bolCBUH As Boolean
    Public bolCBUKR As Boolean
    Public bolCBUR1 As Boolean
    Public bolCBUR2 As Boolean
    Public bolCBUAlpha As Boolean

    ''' <summary>
    ''' The debugger steps over this constructor when only user code is debugged. Code that touches
    ''' a control has to come after InitializeComponent, because before it every control field is
    ''' still Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
