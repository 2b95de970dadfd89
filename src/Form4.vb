Imports System.Drawing.Printing

Public Class Form4

    ' The next person to print; each preview or print starts again from the first.
    Private NastaPerson As Integer

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        OleDbDataAdapter1.Fill(DataSet11)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Mono's PrintPreviewControl leaves its own preview controller on the document.
        PrintDocument1.PrintController = New StandardPrintController
        PrintDocument1.Print()
    End Sub

    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As PrintEventArgs) Handles PrintDocument1.BeginPrint
        NastaPerson = 0
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim y As Single = e.MarginBounds.Top
        Dim hojd As Single = Font.GetHeight(e.Graphics)

        Do While NastaPerson < DataSet11.Slang_in.Rows.Count
            Dim person As DataRow = DataSet11.Slang_in.Rows(NastaPerson)
            Dim barn As New List(Of String)
            For i As Integer = 1 To 20
                If person("Barn" & i).ToString() <> "" Then barn.Add(person("Barn" & i).ToString())
            Next
            Dim rader As New List(Of String)
            rader.Add(person("Förnamn") & " " & person("Efternamn"))
            rader.Add("    Generation: " & person("Generation") & "   Född: " & person("Födelsedatum") & " i " & person("Födelseort"))
            rader.Add("    Far: " & person("Far") & "   Mor: " & person("Mor"))
            If barn.Count > 0 Then rader.Add("    Barn: " & String.Join(", ", barn))

            ' A person who doesn't fit goes on the next page, unless the page is still empty.
            If y + (rader.Count + 1) * hojd > e.MarginBounds.Bottom AndAlso y > e.MarginBounds.Top Then
                e.HasMorePages = True
                Return
            End If
            For Each text As String In rader
                e.Graphics.DrawString(text, Font, Brushes.Black, e.MarginBounds.Left, y)
                y += hojd
            Next
            y += hojd
            NastaPerson += 1
        Loop
        e.HasMorePages = False
    End Sub

End Class
