Imports System.IO
Imports Xunit

Public Class CcsvTests
    <Fact>
    Public Sub AddTextQuotesLinesWithCommaOrQuote()
        Dim csv As New Ccsv()
        Try
            csv.AddText("plain")
            csv.AddText("a,b")
            csv.AddText("say ""hi""")
            ' The first line stays bare, "a,b" is wrapped in quotes, and the embedded quotes are
            ' doubled inside a quoted field.
            Assert.Equal({"plain", """a,b""", """say """"hi"""""""}, File.ReadAllLines(csv.filename))
            Assert.Equal(3, csv.Nrows)
        Finally
            ' The file name comes from the Ccsv instance.
            File.Delete(csv.filename)
        End Try
    End Sub
End Class
