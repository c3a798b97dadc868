Imports System.Data.Odbc
Imports System.IO
Imports System.Windows.Forms

<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

' Each test makes its own Baza.db from the shipped schema, in a new folder that the program takes as |DataDirectory|,
' and drives Form1 as a user would: focus moves onto a field before it is typed in, and onto a button before it is clicked.
Module Baza
    Private folder As String

    Public Sub Make(ParamArray imena As String())
        folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        Execute(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Kupac.sql")))
        For Each ime In imena
            Execute("INSERT INTO Kupac (Ime, Datum) VALUES (?, ?)", ime, #1/2/2024#)
        Next
    End Sub

    Public Function Execute(sql As String, ParamArray values As Object()) As Object
        Using connection As New OdbcConnection("Driver=SQLite3;Database=" & Path.Combine(folder, "Baza.db"))
            connection.Open()
            Dim command As New OdbcCommand(sql, connection)
            For Each value In values
                command.Parameters.AddWithValue("", value)
            Next
            Return command.ExecuteScalar()
        End Using
    End Function

    Public Function Read() As BazaObjekti.KupacDataTable
        Dim kupac As New BazaObjekti.KupacDataTable
        Dim adapter As New BazaObjektiTableAdapters.KupacTableAdapter
        adapter.Fill(kupac)
        Return kupac
    End Function

    Public Function Start() As Form1
        Dim form As New Form1
        form.Show()
        Return form
    End Function

    Public Sub Type(box As Control, text As String)
        box.Focus()
        box.Text = text
    End Sub

    Public Sub Click(button As Button)
        button.Focus()
        button.PerformClick()
    End Sub
End Module
