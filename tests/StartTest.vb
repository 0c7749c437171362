Imports System.Windows.Forms
Imports Xunit

Public Class StartTest
    Inherits Fenster

    <Fact>
    Public Sub WindowOpensWithPicturesIconAndFiveBodyLists()
        Assert.Equal("Körperberechnungen (Zylinder, Pyramide, Kegel, Kugel, Quader)", f.Text)
        Assert.True(f.Visible)
        Assert.NotNull(f.Icon)
        ' Only picture boxes placed directly on the form are counted. There must be sixteen, and
        ' each must hold an image.
        Dim bilder = f.Controls.OfType(Of PictureBox)().ToList()
        Assert.Equal(16, bilder.Count)
        Assert.All(bilder, Sub(pb) Assert.NotNull(pb.Image))
        ' Each body list starts on the body that the other tests assume before any switch.
        Assert.Equal({"Kreiszylinder", "Pyramide", "Kreiskegel", "Kugel", "Quader"},
                     {f.cbZKoerper.Text, f.cbPKoerper.Text, f.cbKKoerper.Text, f.cbUKoerper.Text, f.cbQKoerper.Text})
    End Sub
End Class
