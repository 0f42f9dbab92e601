' Stand-in for SolidWorks' interop assembly SolidWorks.Interop.sldworks. SolidWorks, a CAD system, is not
' rebuilt here: these classes hold only the members that the add-in and the example call, and they work on a
' drawing that OpenDoc6 reads from a small text file (see README.md). Lengths are in metres, as in SolidWorks.
Namespace SolidWorks.Interop.sldworks

    Public Class SldWorks
        Public Event DocumentLoadNotify2(ByVal docTitle As String, ByVal docPath As String)

        Friend ReadOnly Documents As New List(Of ModelDoc2)

        Public Function GetFirstDocument() As Object
            Return If(Documents.Count > 0, Documents(0), Nothing)
        End Function

        ''' <summary>
        ''' In this stub the message only goes to the console and nothing is returned; SolidWorks
        ''' shows a message box and returns the button chosen.
        ''' </summary>
        Public Sub SendMsgToUser2(ByVal Message As String, ByVal Icon As Integer, ByVal Buttons As Integer)
            Console.WriteLine(Message)
        End Sub

        ''' <summary>
        ''' Options and Configuration are ignored here and Errors and Warnings are never set; an
        ''' unreadable file throws, whereas SolidWorks returns Nothing and reports the problem
        ''' through Errors.
        ''' </summary>
        Public Function OpenDoc6(ByVal FileName As String, ByVal Type As Integer, ByVal Options As Integer, ByVal Configuration As String, ByRef Errors As Integer, ByRef Warnings As Integer) As ModelDoc2
            Dim doc As ModelDoc2 = If(Type = swDocumentTypes_e.swDocDRAWING, New DrawingDoc(FileName), New ModelDoc2)
            doc.App = Me
            doc.DocType = Type
            doc.Title = Path.GetFileName(FileName)
            Documents.Add(doc)
            RaiseEvent DocumentLoadNotify2(doc.Title, FileName)
            Return doc
        End Function

        Public Sub CloseDoc(ByVal Name As String)
            Dim doc As ModelDoc2 = Documents.Find(Function(d) d.Title = Name)
            If doc Is Nothing Then Return
            doc.Close()
            Documents.Remove(doc)
        End Sub
    End Class

    Public Class ModelDoc2
        Friend App As SldWorks
        Friend DocType As Integer
        Friend Title As String
        Friend ReadOnly Selection As New List(Of Annotation)

        Public Shadows Function [GetType]() As Integer
            Return DocType
        End Function

        Public Function GetNext() As Object
            Dim i As Integer = App.Documents.IndexOf(Me) + 1
            Return If(i < App.Documents.Count, App.Documents(i), Nothing)
        End Function

        Public Function GetTitle() As String
            Return Title
        End Function

        ''' <summary>
        ''' Here the base ForceRebuild3 only returns True; in SolidWorks it rebuilds the document.
        ''' </summary>
        Public Overridable Function ForceRebuild3(ByVal TopOnly As Boolean) As Boolean
            Return True
        End Function

        Public Sub EditDelete()
            For Each a As Annotation In Selection
                a.Table.Sheet.Tables.Remove(a.Table)
            Next
            Selection.Clear()
        End Sub

        Friend Overridable Sub Close()
        End Sub
    End Class

    Public Class DrawingDoc
        Inherits ModelDoc2

        Public Event DestroyNotify()
        Public Event RegenPostNotify()

        Private ReadOnly Sheets As New List(Of Sheet)
        Private activeSheet As Sheet

        ' Lines: "sheet;name;format file;width;height;zones across;zones down", "view;name",
        ' "dim;prefix;size;hole fit;shaft fit;min deviation;max deviation;x;y" (mm); "#" starts a comment.
        Friend Sub New(ByVal FileName As String)
            Dim view As View = Nothing
            For Each line As String In File.ReadAllLines(FileName)
                Dim f As String() = line.Split("#"c)(0).Split(";"c)
                Select Case f(0).Trim()
                    Case "sheet"
                        activeSheet = New Sheet With {.Doc = Me, .Name = f(1), .Template = f(2), .Width = Mm(f(3)), .Height = Mm(f(4)), .ZonesX = CInt(f(5)), .ZonesY = CInt(f(6))}
                        Sheets.Add(activeSheet)
                    Case "view"
                        view = New View
                        activeSheet.Views.Add(view)
                    Case "dim"
                        view.Dimensions.Add(New DisplayDimension(f))
                End Select
            Next
        End Sub

        Friend Shared Function Mm(ByVal text As String) As Double
            Return Double.Parse(text, CultureInfo.InvariantCulture) / 1000
        End Function

        Public Function GetSheetNames() As Object
            Return Sheets.ConvertAll(Function(s) s.Name).ToArray()
        End Function

        Public Function Sheet(ByVal Name As String) As Sheet
            Return Sheets.Find(Function(s) s.Name = Name)
        End Function

        Public Function ActivateSheet(ByVal Name As String) As Boolean
            activeSheet = Sheet(Name)
            Return activeSheet IsNot Nothing
        End Function

        Public Function InsertTableAnnotation2(ByVal UseAnchorPoint As Boolean, ByVal X As Double, ByVal Y As Double, ByVal AnchorType As Integer, ByVal TableTemplate As String, ByVal Rows As Integer, ByVal Columns As Integer) As TableAnnotation
            Dim table As New TableAnnotation(activeSheet, Rows, Columns) With {.AnchorType = AnchorType}
            table.Annotation.Position = {X, Y, 0.0}
            activeSheet.Tables.Add(table)
            Return table
        End Function

        Public Overrides Function ForceRebuild3(ByVal TopOnly As Boolean) As Boolean
            RaiseEvent RegenPostNotify()
            Return True
        End Function

        Friend Overrides Sub Close()
            RaiseEvent DestroyNotify()
        End Sub
    End Class

    Public Class Sheet
        Friend Doc As ModelDoc2
        Friend Name, Template As String
        Friend Width, Height As Double
        Friend ZonesX, ZonesY As Integer
        Friend ReadOnly Views As New List(Of View)
        Friend ReadOnly Tables As New List(Of TableAnnotation)

        Public Function GetName() As String
            Return Name
        End Function

        Public Function GetTemplateName() As String
            Return Template
        End Function

        Public Function GetViews() As Object
            Return Views.ToArray()
        End Function

        Public Function GetTableAnnotations() As Object
            Return Tables.ToArray()
        End Function

        ' Letters count the zones from the top, numbers from the left: "B3".
        Public Function GetDrawingZone(ByVal X As Double, ByVal Y As Double) As String
            Return Chr(Asc("A"c) + CInt(Int((Height - Y) / Height * ZonesY))) & CInt(Int(X / Width * ZonesX)) + 1
        End Function
    End Class

    Public Class View
        Friend ReadOnly Dimensions As New List(Of DisplayDimension)

        Public Function GetDisplayDimensions() As Object
            Return Dimensions.ToArray()
        End Function
    End Class

    Public Class DisplayDimension
        Private ReadOnly Prefix As String
        Private ReadOnly Dimension As New Dimension
        Private ReadOnly Annotation As New Annotation

        Friend Sub New(ByVal f As String())
            Prefix = f(1)
            Dimension.SystemValue = DrawingDoc.Mm(f(2))
            Dimension.Tolerance = New DimensionTolerance With {.Hole = f(3), .Shaft = f(4), .Min = DrawingDoc.Mm(f(5)), .Max = DrawingDoc.Mm(f(6))}
            Annotation.Position = {DrawingDoc.Mm(f(7)), DrawingDoc.Mm(f(8)), 0.0}
        End Sub

        Public Function GetDimension2(ByVal Index As Integer) As Dimension
            Return Dimension
        End Function

        Public Function GetAnnotation() As Object
            Return Annotation
        End Function

        ''' <summary>
        ''' Only the prefix is given here, and every other text part returns an empty string;
        ''' SolidWorks returns the requested part of the dimension text.
        ''' </summary>
        Public Function GetText(ByVal WhichText As Integer) As String
            Return If(WhichText = swDimensionTextParts_e.swDimensionTextPrefix, Prefix, "")
        End Function
    End Class

    Public Class Dimension
        Public SystemValue As Double
        Public Tolerance As DimensionTolerance
    End Class

    Public Class DimensionTolerance
        Friend Hole, Shaft As String
        Friend Min, Max As Double

        Public ReadOnly Property Type As Integer
            Get
                ' Here Type is only swTolNONE or swTolFIT; SolidWorks also reports the other
                ' tolerance types, such as swTolFITWITHTOL and swTolFITTOLONLY.
                Return If(Hole & Shaft = "", swTolType_e.swTolNONE, swTolType_e.swTolFIT)
            End Get
        End Property

        Public Function GetHoleFitValue() As String
            Return Hole
        End Function

        Public Function GetShaftFitValue() As String
            Return Shaft
        End Function

        Public Function GetMinValue() As Double
            Return Min
        End Function

        Public Function GetMaxValue() As Double
            Return Max
        End Function
    End Class

    Public Class Annotation
        Friend Position As Double()
        Friend Table As TableAnnotation
        Private Name As String = ""
        Public Property Color As Integer

        Public Function GetPosition() As Object
            Return Position
        End Function

        Public Function GetName() As String
            Return Name
        End Function

        Public Function SetName(ByVal Name As String) As Boolean
            Me.Name = Name
            Return True
        End Function

        Public Function Select3(ByVal AppendFlag As Boolean, ByVal Data As Object) As Boolean
            If Not AppendFlag Then Table.Sheet.Doc.Selection.Clear()
            Table.Sheet.Doc.Selection.Add(Me)
            Return True
        End Function
    End Class

    Public Class TableAnnotation
        Friend ReadOnly Sheet As Sheet
        Friend ReadOnly Annotation As New Annotation With {.Table = Me}
        Private ReadOnly Cells(,) As String
        Private ReadOnly Widths() As Double
        Private ReadOnly Formats As New Dictionary(Of Integer, TextFormat)
        Private HeaderStyle As Integer
        Public Property AnchorType As Integer
        Public Property BorderLineWeight As Integer
        Public Property GridLineWeight As Integer

        Friend Sub New(ByVal Sheet As Sheet, ByVal Rows As Integer, ByVal Columns As Integer)
            Me.Sheet = Sheet
            Cells = New String(Rows - 1, Columns - 1) {}
            Widths = New Double(Columns - 1) {}
        End Sub

        Public ReadOnly Property RowCount As Integer
            Get
                Return Cells.GetLength(0)
            End Get
        End Property

        Public ReadOnly Property ColumnCount As Integer
            Get
                Return Cells.GetLength(1)
            End Get
        End Property

        Public Property Text(ByVal Row As Integer, ByVal Column As Integer) As String
            Get
                Return Cells(Row, Column)
            End Get
            Set(ByVal value As String)
                Cells(Row, Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Count, the number of header rows, is ignored here; SolidWorks uses it.
        ''' </summary>
        Public Function SetHeader(ByVal Style As Integer, ByVal Count As Integer) As Boolean
            HeaderStyle = Style
            Return True
        End Function

        Public Function GetHeaderStyle() As Integer
            Return HeaderStyle
        End Function

        Public Function SetColumnWidth(ByVal Index As Integer, ByVal Width As Double, ByVal Flags As Integer) As Boolean
            Widths(Index) = Width
            Return True
        End Function

        Public Function GetColumnWidth(ByVal Index As Integer) As Double
            Return Widths(Index)
        End Function

        ' A copy: a change takes effect only through SetCellTextFormat.
        Public Function GetCellTextFormat(ByVal Row As Integer, ByVal Column As Integer) As TextFormat
            Dim format As TextFormat = Nothing
            Return If(Formats.TryGetValue(Row * ColumnCount + Column, format), format, New TextFormat).Copy()
        End Function

        Public Function SetCellTextFormat(ByVal Row As Integer, ByVal Column As Integer, ByVal UseDoc As Boolean, ByVal TextFormat As TextFormat) As Boolean
            Formats(Row * ColumnCount + Column) = If(UseDoc, New TextFormat, TextFormat.Copy())
            Return True
        End Function

        Public Function GetAnnotation() As Object
            Return Annotation
        End Function
    End Class

    Public Class TextFormat
        Public Property TypeFaceName As String = "Century Gothic"
        Public Property CharHeight As Double = 0.0035
        Public Property Bold As Boolean
        Public Property Italic As Boolean
        Public Property Underline As Boolean
        Public Property Strikeout As Boolean

        Friend Function Copy() As TextFormat
            Return CType(MemberwiseClone(), TextFormat)
        End Function
    End Class
End Namespace
