Imports System.Drawing
Imports System.IO
Imports Xunit

''' <summary>
''' Drives Form1 against a fresh database built by Baza.Make and checks two things: what the form
''' shows, and what Baza.Read finds saved once the form is disposed. Each test clicks buttons in the
''' order that exercises one behaviour. The asserted IDs follow insertion order, so names passed to
''' Make get KupacID 1, 2, and so on.
''' </summary>
Public Class Form1Tests
    <Fact>
    Public Sub StartShowsTheLastCustomer()
        Baza.Make("Ana", "Željko")
        Using form = Baza.Start()
            ' Two rows were inserted, so Ana is 1 and Željko 2, and the form opens on the last
            ' one.
            Assert.Equal(2, form.BazaObjekti.Kupac.Count)
            Assert.Equal("2", form.KupacIDTextBox.Text)
            Assert.Equal("Željko", form.ImeTextBox.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SnimiSavesTheEditAndTheNewRow()
        Baza.Make("Ana", "Boris")
        Using form = Baza.Start()
            ' This row stays unsaved until Button2 is clicked; it then becomes KupacID 3, saved
            ' together with the surname typed for Boris, the current row 2.
            form.BazaObjekti.Kupac.AddKupacRow("Cvita", "Kos", "01 234", "Ilica 1", "Zagreb", "Hrvatska", "", 9.5D, #3/4/2025#)
            Baza.Type(form.PrezimeTextBox, "Horvat")
            Baza.Click(form.Button2)
        End Using
        Dim kupac = Baza.Read()
        Assert.Equal("Horvat", kupac.FindByKupacID(2).Prezime)
        Assert.Equal("Cvita", kupac.FindByKupacID(3).Ime)
        Assert.Equal(9.5D, kupac.FindByKupacID(3).Cijena)
        Assert.Equal(#3/4/2025#, kupac.FindByKupacID(3).Datum)
    End Sub

    <Fact>
    Public Sub NewCustomerSavedTwiceStaysOneRow()
        Baza.Make()
        Using form = Baza.Start()
            Dim row = form.BazaObjekti.Kupac.AddKupacRow("Cvita", "Kos", "01 234", "Ilica 1", "Zagreb", "Hrvatska", "", 9.5D, #3/4/2025#)
            Baza.Click(form.Button2)
            ' Changing the row after the first save must update it in place, and Assert.Single
            ' fails if the second click inserted it again.
            row.Telefon = "099 111"
            Baza.Click(form.Button2)
        End Using
        Assert.Equal("099 111", Assert.Single(Baza.Read()).Telefon)
    End Sub

    <Fact>
    Public Sub NoviKupacShowsANewCustomerThatSnimiSaves()
        Baza.Make("Ana", "Boris")
        Using form = Baza.Start()
            Baza.Click(form.Button1)
            Assert.Equal("3", form.KupacIDTextBox.Text)
            Assert.Equal("", form.ImeTextBox.Text)
            Baza.Type(form.ImeTextBox, "Cvita")
            Baza.Type(form.PrezimeTextBox, "Kos")
            ' The row added by Button1 exists only in the form until Button2 is clicked, so the
            ' file still holds two rows.
            Assert.Equal(2L, Baza.Execute("SELECT COUNT(*) FROM Kupac"))
            Baza.Click(form.Button2)
        End Using
        Dim kupac = Baza.Read()
        Assert.Equal("Boris", kupac.FindByKupacID(2).Ime)
        Assert.Equal("Cvita", kupac.FindByKupacID(3).Ime)
        Assert.Equal("Kos", kupac.FindByKupacID(3).Prezime)
    End Sub

    <Fact>
    Public Sub BrowsingStepsThroughTheCustomersAndStopsAtTheEnds()
        Baza.Make("Ana", "Boris")
        ' Cvita becomes KupacID 3 with no Datum, which is checked again after saving.
        Baza.Execute("INSERT INTO Kupac (Ime) VALUES (?)", "Cvita")
        Using form = Baza.Start()
            ' The form opens on Cvita, so stepping forward stays there; the second Button3 at Ana
            ' and the second Button4 at Cvita show that both ends hold.
            Baza.Click(form.Button4)
            Assert.Equal("Cvita", form.ImeTextBox.Text)
            Baza.Click(form.Button3)
            Assert.Equal("Boris", form.ImeTextBox.Text)
            Baza.Click(form.Button3)
            Baza.Click(form.Button3)
            Assert.Equal("Ana", form.ImeTextBox.Text)
            Baza.Click(form.Button4)
            Baza.Click(form.Button4)
            Assert.Equal("3", form.KupacIDTextBox.Text)
            Baza.Click(form.Button2)
        End Using
        Assert.True(Baza.Read().FindByKupacID(3).IsDatumNull())
    End Sub

    <Fact>
    Public Sub SlikaShowsThePictureOfTheCustomerOnScreen()
        Dim picture = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName() & ".png")
        Using bitmap As New Bitmap(7, 5)
            bitmap.Save(picture, Imaging.ImageFormat.Png)
        End Using
        Baza.Make("Ana")
        Baza.Execute("INSERT INTO Kupac (Ime, Putanja) VALUES (?, ?)", "Boris", picture)
        Using form = Baza.Start()
            Assert.Equal(New Size(7, 5), form.Slika.Image.Size)
            Baza.Click(form.Button3)
            Assert.Null(form.Slika.Image)
            Baza.Click(form.Button4)
            Assert.Equal(New Size(7, 5), form.Slika.Image.Size)
        End Using
    End Sub
End Class
