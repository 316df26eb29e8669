' Stand-in for Microsoft Office Word's interop library, so that the program runs on Linux without
' Word. It has only the members the program calls. CreateObject("Word.Application") makes its
' Application through the ProgId attribute.
'
' A document is kept as Word keeps it: one string of characters in which every paragraph ends in a
' carriage return (Chr(13)); a new document holds one empty paragraph. A range is a start and end
' position in that string. Setting a range's text replaces it, but the document's last paragraph
' mark stays; InsertParagraphAfter puts a paragraph mark after the range and widens the range over
' it. Other ranges move with the text, as in Word: text put in at or before a range's start
' moves it on. A table stands in the string as one paragraph holding only Chr(7); its cells are
' kept in the Table. Bold, font size and column widths are accepted and not kept.
' SaveAs writes the document as plain UTF-8 text, a line per paragraph and a line per table row,
' its cells separated by tabs.

<ProgId("Word.Application")>
Public Class Application
    Public Property Visible As Boolean
    Public ReadOnly Property Documents As Documents
    Public Property ActiveDocument As Document

    Public Sub New()
        Documents = New Documents(Me)
    End Sub
End Class

Public Class Documents
    Private ReadOnly App As Application

    Friend Sub New(ByVal owner As Application)
        App = owner
    End Sub

    ''' <summary>
    ''' Starts from the template's text when that file exists (read as plain text, a paragraph per
    ''' line), else from an empty document. The new document becomes the active one.
    ''' </summary>
    Public Function Add(Optional ByVal Template As Object = Nothing) As Document
        Dim doc As New Document
        If TypeOf Template Is String AndAlso File.Exists(CStr(Template)) Then
            doc.Text = File.ReadAllText(CStr(Template)).Replace(vbCrLf, vbCr).Replace(vbLf, vbCr)
            If Not doc.Text.EndsWith(vbCr) Then doc.Text &= vbCr
        End If
        App.ActiveDocument = doc
        Return doc
    End Function
End Class

Public Class Document
    Friend Const TableMark As Char = ChrW(7)
    Friend Text As String = vbCr
    ''' <summary>Every range made on this document, so that edits can move them.</summary>
    Friend ReadOnly Ranges As New List(Of Range)
    Public ReadOnly Property Tables As New Tables(Me)

    Public Function Range(ByVal Start As Integer, ByVal [End] As Integer) As Range
        Return New Range(Me, Start, [End])
    End Function

    Public ReadOnly Property Paragraphs As New Paragraphs(Me)

    ''' <summary>Puts value in the place of the characters from start to before [end].</summary>
    Friend Sub Replace(ByVal start As Integer, ByVal [end] As Integer, ByVal value As String)
        Text = Text.Substring(0, start) & value & Text.Substring([end])
        Dim shift As Integer = value.Length - ([end] - start)
        For Each other As Range In Ranges
            Dim movesStart As Boolean = other.Start >= [end]
            If movesStart Then other.Start += shift
            If other.End >= [end] AndAlso (movesStart OrElse other.End > start) Then other.End += shift
        Next
    End Sub

    Public Sub SaveAs(ByVal FileName As Object)
        Dim lines As New List(Of String)
        Dim tableIndex As Integer = 0
        For Each paragraph As String In Text.Substring(0, Text.Length - 1).Split(ControlChars.Cr)
            If paragraph = TableMark Then
                lines.AddRange(Tables.List(tableIndex).RowLines)
                tableIndex += 1
            Else
                lines.Add(paragraph)
            End If
        Next
        File.WriteAllLines(CStr(FileName), lines)
    End Sub
End Class

Public Class Paragraphs
    Private ReadOnly Doc As Document

    Friend Sub New(ByVal owner As Document)
        Doc = owner
    End Sub

    ''' <summary>Paragraph Index, counted from 1.</summary>
    Default Public ReadOnly Property Item(ByVal Index As Integer) As Paragraph
        Get
            Dim start As Integer = 0
            For n As Integer = 1 To Index - 1
                start = Doc.Text.IndexOf(ControlChars.Cr, start) + 1
                If start = 0 OrElse start = Doc.Text.Length Then
                    Throw New ArgumentOutOfRangeException("Index", "The document has fewer than " & Index & " paragraphs.")
                End If
            Next
            Return New Paragraph(New Range(Doc, start, Doc.Text.IndexOf(ControlChars.Cr, start) + 1))
        End Get
    End Property

    Public ReadOnly Property Last As Paragraph
        Get
            Dim start As Integer = Doc.Text.Substring(0, Doc.Text.Length - 1).LastIndexOf(ControlChars.Cr) + 1
            Return New Paragraph(New Range(Doc, start, Doc.Text.Length))
        End Get
    End Property
End Class

Public Class Paragraph
    Public ReadOnly Property Range As Range

    Friend Sub New(ByVal paragraphRange As Range)
        Range = paragraphRange
    End Sub
End Class

''' <summary>A stretch of a document, or the text of one table cell (then Start and End are 0).</summary>
Public Class Range
    Private ReadOnly Doc As Document
    Private ReadOnly CellTexts(,) As String
    Private ReadOnly CellRow, CellColumn As Integer
    Public Property Start As Integer
    Public Property [End] As Integer
    Public Property Bold As Boolean
    Public ReadOnly Property Font As New Font

    Friend Sub New(ByVal owner As Document, ByVal startPosition As Integer, ByVal endPosition As Integer)
        Doc = owner
        Start = startPosition
        [End] = endPosition
        Doc.Ranges.Add(Me)
    End Sub

    Friend Sub New(ByVal texts(,) As String, ByVal row As Integer, ByVal column As Integer)
        CellTexts = texts
        CellRow = row
        CellColumn = column
    End Sub

    ''' <summary>Chr(13) & Chr(10) in a new text becomes one paragraph mark, as in Word.</summary>
    Public Property Text As String
        Get
            If CellTexts IsNot Nothing Then Return CellTexts(CellRow, CellColumn)
            Return Doc.Text.Substring(Start, [End] - Start)
        End Get
        Set(ByVal value As String)
            value = value.Replace(vbCrLf, vbCr)
            If CellTexts IsNot Nothing Then
                CellTexts(CellRow, CellColumn) = value
                Return
            End If
            Dim first As Integer = Start
            Doc.Replace(first, Math.Min([End], Doc.Text.Length - 1), value)
            Start = first
            [End] = first + value.Length
        End Set
    End Property

    Public Sub InsertParagraphAfter()
        Dim position As Integer = [End]
        Doc.Replace(position, position, vbCr)
        [End] = position + 1
    End Sub
End Class

Public Class Font
    Public Property Size As Single
End Class

Public Class Tables
    Private ReadOnly Doc As Document
    ''' <summary>The tables in the order they stand in the document.</summary>
    Friend ReadOnly List As New List(Of Table)

    Friend Sub New(ByVal owner As Document)
        Doc = owner
    End Sub

    ''' <summary>Puts an empty table of NumRows by NumColumns in the place of Range.</summary>
    Public Function Add(ByVal Range As Range, ByVal NumRows As Integer, ByVal NumColumns As Integer) As Table
        Dim table As New Table(NumRows, NumColumns)
        List.Insert(Doc.Text.Substring(0, Range.Start).Split(Document.TableMark).Length - 1, table)
        Range.Text = Document.TableMark & vbCr
        Return table
    End Function
End Class

Public Class Table
    Private ReadOnly Texts(,) As String
    Public ReadOnly Property Range As Range

    Friend Sub New(ByVal rows As Integer, ByVal columns As Integer)
        ReDim Texts(rows, columns)
        Range = New Range(Texts, 0, 0)
    End Sub

    ''' <summary>Row and Column count from 1.</summary>
    Public Function Cell(ByVal Row As Integer, ByVal Column As Integer) As Cell
        Return New Cell(New Range(Texts, Row, Column))
    End Function

    Public ReadOnly Property Columns(ByVal Index As Integer) As Column
        Get
            Return New Column
        End Get
    End Property

    Friend Function RowLines() As List(Of String)
        Dim lines As New List(Of String)
        For r As Integer = 1 To Texts.GetUpperBound(0)
            Dim cells As New List(Of String)
            For c As Integer = 1 To Texts.GetUpperBound(1)
                cells.Add(Texts(r, c))
            Next
            lines.Add(String.Join(vbTab, cells))
        Next
        Return lines
    End Function
End Class

Public Class Cell
    Public ReadOnly Property Range As Range

    Friend Sub New(ByVal cellRange As Range)
        Range = cellRange
    End Sub
End Class

Public Class Column
    Public Property Width As Single
End Class
