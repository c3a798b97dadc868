Imports Xunit

''' <summary>
''' Checks KupacTableAdapter without the form: that Fill with ClearBeforeFill drops rows already in
''' the table, and that Update stores unset fields as NULL.
''' </summary>
Public Class KupacTableAdapterTests
    <Fact>
    Public Sub SecondFillReplacesTheRows()
        Baza.Make("Ana", "Boris")
        Dim kupac = Baza.Read()
        kupac.AddKupacRow("Cvita", "Kos", "01 234", "Ilica 1", "Zagreb", "Hrvatska", "", 9.5D, #3/4/2025#)
        Dim adapter As New BazaObjektiTableAdapters.KupacTableAdapter With {.ClearBeforeFill = True}
        ' The unsaved Cvita row is cleared away, leaving only the two rows read back from the
        ' file.
        adapter.Fill(kupac)
        Assert.Equal(2, kupac.Count)
    End Sub

    <Fact>
    Public Sub EmptyFieldsAreSavedAsNull()
        Baza.Make()
        Dim kupac As New BazaObjekti.KupacDataTable
        Dim row = kupac.NewKupacRow()
        row.Ime = "Ana"
        kupac.AddKupacRow(row)
        Dim adapter As New BazaObjektiTableAdapters.KupacTableAdapter
        adapter.Update(kupac)
        ' Only Ime was set, so these four columns must be NULL both in SQL and when read back.
        Assert.Equal(1L, Baza.Execute("SELECT COUNT(*) FROM Kupac WHERE Prezime IS NULL AND Putanja IS NULL AND Cijena IS NULL AND Datum IS NULL"))
        row = Baza.Read().FindByKupacID(1)
        Assert.True(row.IsPrezimeNull() AndAlso row.IsPutanjaNull() AndAlso row.IsCijenaNull() AndAlso row.IsDatumNull())
    End Sub
End Class
