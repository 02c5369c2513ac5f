' Stand-in for Microsoft Excel, a host program that is not to be had here. CreateObject("excel.application")
' finds Excel.Application by its full name. It holds only what the program calls: one worksheet a
' workbook, kept as a plain text file with one line per non-empty cell (row, column and text, tab-separated).

Namespace Global.Excel

    Public Class Application
        Public Visible As Boolean
        Public ReadOnly Workbooks As New Workbooks

        Public Sub Quit()
        End Sub
    End Class

    Public Class Workbooks
        Public Function Add() As Workbook
            Return New Workbook
        End Function

        Public Function Open(ByVal path As String) As Workbook
            Dim book As New Workbook
            book.FullName = path
            For Each line As String In IO.File.ReadAllLines(path)
                Dim parts() As String = line.Split(New Char() {ControlChars.Tab}, 3)
                book.Sheet.Cells(CInt(parts(0)), CInt(parts(1))) = parts(2)
            Next
            Return book
        End Function
    End Class

    Public Class Workbook
        Public FullName As String
        Friend ReadOnly Sheet As New Worksheet(Me)

        Public ReadOnly Property Worksheets(ByVal index As Integer) As Worksheet
            Get
                Return Sheet
            End Get
        End Property

        Public Sub Save()
            Dim lines As New List(Of String)
            For Each cell As KeyValuePair(Of Long, String) In Sheet.Values
                lines.Add((cell.Key \ 65536) & ControlChars.Tab & (cell.Key Mod 65536) & ControlChars.Tab & cell.Value)
            Next
            IO.File.WriteAllLines(FullName, lines.ToArray())
        End Sub
    End Class

    Public Class Worksheet
        Private ReadOnly book As Workbook
        Friend ReadOnly Values As New SortedDictionary(Of Long, String)

        Friend Sub New(ByVal book As Workbook)
            Me.book = book
        End Sub

        Public Property Cells(ByVal row As Integer, ByVal column As Integer) As Object
            Get
                Dim text As String = Nothing
                Values.TryGetValue(row * 65536L + column, text)
                Return If(text, "")
            End Get
            Set(ByVal value As Object)
                Dim text As String = CStr(value)
                If text = "" Then
                    Values.Remove(row * 65536L + column)
                Else
                    Values(row * 65536L + column) = text
                End If
            End Set
        End Property

        ' An A1-style address such as "d33": the letters name the column, the digits the row.
        Public ReadOnly Property Range(ByVal address As String) As Range
            Get
                Dim letters As String = address.ToUpper().TrimEnd("0123456789".ToCharArray())
                Dim column As Integer = 0
                For Each letter As Char In letters
                    column = column * 26 + AscW(letter) - AscW("A"c) + 1
                Next
                Return New Range(CStr(Cells(CInt(address.Substring(letters.Length)), column)))
            End Get
        End Property

        Public Sub SaveAs(ByVal path As String)
            book.FullName = path
            book.Save()
        End Sub
    End Class

    Public Class Range
        Public ReadOnly Text As String

        Friend Sub New(ByVal text As String)
            Me.Text = text
        End Sub
    End Class

End Namespace
