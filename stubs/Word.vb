' Stand-in for Microsoft Word, which the program drives late-bound through
' CreateObject("Word.Application") (frmMain btnDoc and btnP2Doc, frmTranDOC) and this machine lacks.
' It holds only the members those calls use. It keeps the document the program builds (text,
' paragraphs, inline pictures, tables with merged and split cells); SaveAs writes it to the chosen
' file as plain text: each paragraph a line, each table row a line with its cells between " | ",
' each picture as [picture name]. Formatting (fonts, alignment, borders, widths, orientation) is
' accepted and not written. Windows paths with "\" are read as Word would read them.
Namespace Word

    <Runtime.InteropServices.ProgId("Word.Application")>
    Public Class Application
        Public Property Visible As Boolean
        Public ReadOnly Property Documents As New Documents(Me)
        Public Property ActiveDocument As Document
        Public Property Selection As New Selection()

        Public Sub Quit(Optional ByVal SaveChanges As Object = Nothing)
            Documents.Items.Clear()
            ActiveDocument = Nothing
        End Sub
    End Class

    Public Class Documents
        Friend ReadOnly Items As New List(Of Document)
        Private ReadOnly App As Application

        Friend Sub New(ByVal app As Application)
            Me.App = app
        End Sub

        ' A new document holds one empty paragraph, and the selection stands at its start.
        Public Function Add() As Document
            Dim doc As New Document(App)
            Items.Add(doc)
            App.ActiveDocument = doc
            App.Selection = New Selection() With {.Story = doc.Body}
            Return doc
        End Function
    End Class

    ' A story (the document's body or a cell's content) is a list of atoms: one-character strings
    ' (vbCr ends a paragraph), pictures and tables; positions count atoms.
    Public Class Document
        Friend ReadOnly Body As New List(Of Object) From {vbCr}
        Friend ReadOnly App As Application
        Public ReadOnly Property PageSetup As New PageSetup()
        Public ReadOnly Property Tables As New Tables(Me)

        Friend Sub New(ByVal app As Application)
            Me.App = app
        End Sub

        Public Function Range(Optional ByVal Start As Integer = 0, Optional ByVal [End] As Integer = 0) As Range
            If Start < 0 OrElse [End] < Start OrElse [End] > Body.Count Then Throw New ArgumentOutOfRangeException("Start", "The range is outside the document.")
            Return New Range(Body, Start, [End])
        End Function

        Public Sub SaveAs(ByVal FileName As String)
            Dim text As New Text.StringBuilder()
            For Each atom As Object In Body
                If TypeOf atom Is Table Then
                    If text.Length > 0 AndAlso text(text.Length - 1) <> vbLf Then text.AppendLine()
                    For Each row As List(Of Cell) In CType(atom, Table).Rows
                        text.AppendLine(String.Join(" | ", row.Select(Function(c) If(c Is Nothing, "", c.Text))))
                    Next
                Else
                    text.Append(AtomText(atom).Replace(vbCr, Environment.NewLine))
                End If
            Next
            IO.File.WriteAllText(WindowsPath(FileName), text.ToString())
        End Sub

        Friend Shared Function AtomText(ByVal atom As Object) As String
            If TypeOf atom Is Picture Then Return "[picture " & CType(atom, Picture).Name & "]"
            Return CStr(atom)
        End Function

        Friend Shared Function WindowsPath(ByVal path As String) As String
            Return path.Replace("\"c, IO.Path.DirectorySeparatorChar)
        End Function
    End Class

    Public Class PageSetup
        Public Property Orientation As Integer
    End Class

    Public Class Picture
        Public Name As String
    End Class

    Public Class Range
        Private ReadOnly Story As List(Of Object)
        Private ReadOnly Start As Integer
        Private [End] As Integer
        Public ReadOnly Property Font As New Font()
        Public ReadOnly Property ParagraphFormat As New ParagraphFormat()

        Friend Sub New(ByVal story As List(Of Object), ByVal start As Integer, ByVal [end] As Integer)
            Me.Story = story
            Me.Start = start
            Me.End = [end]
        End Sub

        Friend ReadOnly Property Position As Integer
            Get
                Return Start
            End Get
        End Property

        Friend ReadOnly Property Atoms As List(Of Object)
            Get
                Return Story
            End Get
        End Property

        Public ReadOnly Property InlineShapes As InlineShapes
            Get
                Return New InlineShapes(Me)
            End Get
        End Property

        Public Sub InsertAfter(ByVal Text As String)
            Story.InsertRange([End], Text.Select(Function(ch) CObj(CStr(ch))))
            [End] += Text.Length
        End Sub
    End Class

    Public Class InlineShapes
        Private ReadOnly Range As Range

        Friend Sub New(ByVal range As Range)
            Me.Range = range
        End Sub

        ' Word reads the picture file now; a missing one is an error.
        Public Function AddPicture(ByVal FileName As String, Optional ByVal LinkToFile As Boolean = False, Optional ByVal SaveWithDocument As Boolean = False) As Picture
            Dim path As String = Document.WindowsPath(FileName)
            Using image As Drawing.Image = Drawing.Image.FromFile(path)
            End Using
            Dim picture As New Picture() With {.Name = IO.Path.GetFileName(path)}
            Range.Atoms.Insert(Range.Position, picture)
            Return picture
        End Function
    End Class

    Public Class Font
        Public Property Name As String
        Public Property Bold As Integer
        Public Property Size As Single
        Public Property ColorIndex As Integer
    End Class

    Public Class ParagraphFormat
        Public Property Alignment As Integer
    End Class

    Public Class Borders
        Public Property InsideLineStyle As Integer
        Public Property OutsideLineStyle As Integer
    End Class

    Public Class TableStyle
        Public ReadOnly Property ParagraphFormat As New ParagraphFormat()
    End Class

    Public Class Tables
        Private ReadOnly Doc As Document

        Friend Sub New(ByVal doc As Document)
            Me.Doc = doc
        End Sub

        ' A table starts a paragraph: inside one, the paragraph is split at the range first.
        Public Function Add(ByVal Range As Range, ByVal NumRows As Integer, ByVal NumColumns As Integer) As Table
            Dim story As List(Of Object) = Range.Atoms
            Dim at As Integer = Range.Position
            If at > 0 AndAlso Not (vbCr.Equals(story(at - 1)) OrElse TypeOf story(at - 1) Is Table) Then
                story.Insert(at, vbCr)
                at += 1
            End If
            Dim table As New Table(Doc.App)
            For r As Integer = 1 To NumRows
                table.Rows.Add(Enumerable.Range(1, NumColumns).Select(Function(c) New Cell(table)).ToList())
            Next
            story.Insert(at, table)
            Return table
        End Function
    End Class

    Public Class Table
        Friend ReadOnly Rows As New List(Of List(Of Cell))
        Private ReadOnly App As Application
        Public ReadOnly Property Borders As New Borders()
        Public ReadOnly Property Style As New TableStyle()
        Public Property AllowAutoFit As Boolean

        Friend Sub New(ByVal app As Application)
            Me.App = app
        End Sub

        ' A cell merged into the one above it is gone from its row's numbering, as in Word.
        Public Function Cell(ByVal Row As Integer, ByVal Column As Integer) As Cell
            If Row < 1 OrElse Row > Rows.Count OrElse Column < 1 OrElse Column > Rows(Row - 1).Count OrElse Rows(Row - 1)(Column - 1) Is Nothing Then
                Throw New ArgumentOutOfRangeException("Column", "The requested member of the collection does not exist.")
            End If
            Return Rows(Row - 1)(Column - 1)
        End Function

        Public Sub [Select]()
            App.Selection = New Selection()
        End Sub

        Friend Sub SelectCell(ByVal cell As Cell)
            App.Selection = New Selection() With {.Story = cell.Content, .Position = cell.Content.Count}
        End Sub

        ' Cells of one row or of one column merge into the first; their texts are kept, a
        ' paragraph apart.
        Friend Sub Merge(ByVal first As Cell, ByVal last As Cell)
            Dim r1 As Integer = Rows.FindIndex(Function(row) row.Contains(first))
            Dim r2 As Integer = Rows.FindIndex(Function(row) row.Contains(last))
            Dim c1 As Integer = Rows(r1).IndexOf(first)
            Dim c2 As Integer = Rows(r2).IndexOf(last)
            If r1 = r2 AndAlso c2 > c1 Then
                For c As Integer = c1 + 1 To c2
                    first.Join(Rows(r1)(c1 + 1))
                    Rows(r1).RemoveAt(c1 + 1)
                Next
            ElseIf c1 = c2 AndAlso r2 > r1 Then
                For r As Integer = r1 + 1 To r2
                    first.Join(Rows(r)(c1))
                    Rows(r)(c1) = Nothing
                Next
            Else
                Throw New NotSupportedException("The stand-in merges cells of one row or one column, first to last.")
            End If
        End Sub
    End Class

    Public Class Cell
        Friend ReadOnly Content As New List(Of Object)
        Private ReadOnly Table As Table
        Public Property PreferredWidth As Single

        Friend Sub New(ByVal table As Table)
            Me.Table = table
        End Sub

        Public ReadOnly Property Range As Range
            Get
                Return New Range(Content, 0, Content.Count)
            End Get
        End Property

        Friend ReadOnly Property Text As String
            Get
                Return String.Concat(Content.Select(AddressOf Document.AtomText)).TrimEnd(vbCr(0)).Replace(vbCr, " / ")
            End Get
        End Property

        Friend Sub Join(ByVal other As Cell)
            If other.Content.Count = 0 Then Exit Sub
            If Content.Count > 0 Then Content.Add(vbCr)
            Content.AddRange(other.Content)
        End Sub

        Public Sub Merge(ByVal MergeTo As Cell)
            Table.Merge(Me, MergeTo)
        End Sub

        ' The cell becomes NumColumns cells side by side; its text stays in the first.
        Public Sub Split(ByVal NumRows As Integer, ByVal NumColumns As Integer)
            If NumRows <> 1 Then Throw New NotSupportedException("The stand-in splits a cell into columns only.")
            Dim row As List(Of Cell) = Table.Rows.First(Function(r) r.Contains(Me))
            row.InsertRange(row.IndexOf(Me) + 1, Enumerable.Range(2, NumColumns - 1).Select(Function(c) New Cell(Table)))
        End Sub

        Public Sub [Select]()
            Table.SelectCell(Me)
        End Sub
    End Class

    ' Typing goes in at the selection: the document's start after Documents.Add, or the end of a
    ' selected cell. A selected table takes fonts only.
    Public Class Selection
        Friend Story As List(Of Object)
        Friend Position As Integer
        Public ReadOnly Property Font As New Font()

        Public Sub TypeText(ByVal Text As String)
            Insert(Text.Select(Function(ch) CObj(CStr(ch))))
        End Sub

        Public Sub TypeParagraph()
            Insert({vbCr})
        End Sub

        ' Pastes the clipboard's picture or text. Mono's clipboard tells that it holds a picture
        ' but does not hand bitmaps back, so the picture may be named without its size.
        Public Sub Paste()
            If Clipboard.ContainsImage() Then
                Dim image As Drawing.Image = Clipboard.GetImage()
                Insert({New Picture() With {.Name = "pasted" & If(image Is Nothing, "", " " & image.Width & "x" & image.Height)}})
            ElseIf Clipboard.ContainsText() Then
                TypeText(Clipboard.GetText())
            Else
                Throw New InvalidOperationException("The clipboard is empty.")
            End If
        End Sub

        Private Sub Insert(ByVal atoms As IEnumerable(Of Object))
            If Story Is Nothing Then Throw New NotSupportedException("The stand-in types into the document or a cell, not over a table.")
            Dim list As List(Of Object) = atoms.ToList()
            Story.InsertRange(Position, list)
            Position += list.Count
        End Sub
    End Class

End Namespace
