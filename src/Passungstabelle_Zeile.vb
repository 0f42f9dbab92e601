Imports System.Collections.Generic
''' <summary>
''' Klasse, um die einzelnen Zeilen der Passungstabelle darzustellen
''' </summary>
Public Class Passungstabelle_Zeile
    Implements IComparable(Of Passungstabelle_Zeile)
    Implements IEquatable(Of Passungstabelle_Zeile)
    ' Eine Zeile ist einfach ein Dictionary - der Übersichtlichkeit halber ein Property
    Public Property Zeile As Dictionary(Of String, String)

    ''' <summary>
    ''' Typ String Präfix, um eine bessere Unterschiedung zu gewährleisten
    ''' </summary>
    Public Property Prefix As String = ""

    ''' <summary>
    ''' Dieser Konstruktor erzeugt eine Passungstabellenzeile ohne irgendeine Zelle
    ''' </summary>
    Sub New()
        ' The row starts with no cells, but sorting, comparing and hashing read the "Maß" and
        ' "Passung" cells, so both must be added first.
        Zeile = New Dictionary(Of String, String)
    End Sub

    ''' <summary>
    ''' Damit die Passungstabellenzeilen sortiert werden können, muss die 
    ''' Funktion kompartieren überschrieben werden
    ''' </summary>
    ''' <param name="other"></param>
    Public Function CompareTo(other As Passungstabelle_Zeile) As Integer Implements IComparable(Of Passungstabelle_Zeile).CompareTo
        Dim x As Double = Convert.ToDouble(Zeile.Item("Maß"))
        Dim y As Double = Convert.ToDouble(other.Zeile.Item("Maß"))
        Return x.CompareTo(y)
    End Function

    Public Function Clone() As Object
        Dim kopie As Passungstabelle_Zeile = CType(MemberwiseClone(), Passungstabelle_Zeile)
        kopie.Zeile = New Dictionary(Of String, String)(Zeile)
        Return kopie
    End Function

    Public Overloads Function Equals(other As Passungstabelle_Zeile) As Boolean Implements IEquatable(Of Passungstabelle_Zeile).Equals
        If other Is Nothing Then Return False
        ' Sizes compare as numbers, so "10" and "10.0" count as the same size.
        Dim x As Double = Convert.ToDouble(Zeile.Item("Maß"))
        Dim y As Double = Convert.ToDouble(other.Zeile.Item("Maß"))
        Return Me Is other OrElse (Zeile.Item("Passung").Equals(other.Zeile.Item("Passung")) AndAlso x.Equals(y))
    End Function

    Public Overrides Function GetHashCode() As Integer
        Dim hashCode As Integer = Convert.ToDouble(Zeile.Item("Maß")).GetHashCode()
        Dim hashPassung As Integer = Zeile.Item("Passung").GetHashCode()
        Return hashCode Xor hashPassung
    End Function
End Class
