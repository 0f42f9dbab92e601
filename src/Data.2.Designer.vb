Option Strict Off
Option Explicit On

Partial Public Class Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabellenAttributeDataTable
        Inherits Global.System.Data.TypedTableBase(Of TabellenAttributeRow)
        
        Private columnHeaderOben As Global.System.Data.DataColumn
        
        Private columnHeaderUnten As Global.System.Data.DataColumn
        
        Private columnHeaderLanguage As Global.System.Data.DataColumn
        
        Private columnSchriftartZeile As Global.System.Data.DataColumn
        
        Private columnSchriftstilZeile As Global.System.Data.DataColumn
        
        Private columnUnterstrichenZeile As Global.System.Data.DataColumn
        
        Private columnDurchgestrichenZeile As Global.System.Data.DataColumn
        
        Private columnFettZeile As Global.System.Data.DataColumn
        
        Private columnTexthöheZeile As Global.System.Data.DataColumn
        
        Private columnFarbeZeile As Global.System.Data.DataColumn
        
        Private columnKursivZeile As Global.System.Data.DataColumn
        
        Private columnSchriftartKopfZeile As Global.System.Data.DataColumn
        
        Private columnSchriftstilKopfZeile As Global.System.Data.DataColumn
        
        Private columnUnterstrichenKopfZeile As Global.System.Data.DataColumn
        
        Private columnDurchgestrichenKopfZeile As Global.System.Data.DataColumn
        
        Private columnFettKopfZeile As Global.System.Data.DataColumn
        
        Private columnTexthöheKopfZeile As Global.System.Data.DataColumn
        
        Private columnFarbeKopfZeile As Global.System.Data.DataColumn
        
        Private columnKursivKopfZeile As Global.System.Data.DataColumn
        
        Private columnBreiteSpalteMaß As Global.System.Data.DataColumn
        
        Private columnBreiteSpaltePassung As Global.System.Data.DataColumn
        
        Private columnBreiteSpalteMaßePassung As Global.System.Data.DataColumn
        
        Private columnBreiteSpalteToleranz As Global.System.Data.DataColumn
        
        Private columnBreiteSpalteAbmaß As Global.System.Data.DataColumn
        
        Private columnBreiteSpalteAbmaßToleranzMitte As Global.System.Data.DataColumn
        
        Private columnBreiteSpalteVorbearbeitungsAbmaße As Global.System.Data.DataColumn
        
        Private columnBreiteSpalteVorbearbeitungsToleranzMitte As Global.System.Data.DataColumn
        
        Private columnBreiteSpalteAnzahl As Global.System.Data.DataColumn
        
        Private columnBreiteSpalteZone As Global.System.Data.DataColumn
        
        Private columnRasterStrichStärke As Global.System.Data.DataColumn
        
        Private columnRahmenStrichStärke As Global.System.Data.DataColumn
        
        Private columnSpaltenBreiteAutomatisch As Global.System.Data.DataColumn
        
        Private columnTabSpalteMaß As Global.System.Data.DataColumn
        
        Private columnTabSpaltePassung As Global.System.Data.DataColumn
        
        Private columnTabSpalteMaßePassung As Global.System.Data.DataColumn
        
        Private columnTabSpalteToleranz As Global.System.Data.DataColumn
        
        Private columnTabSpalteAbmaß As Global.System.Data.DataColumn
        
        Private columnTabSpalteAbmaßToleranzMitte As Global.System.Data.DataColumn
        
        Private columnTabSpalteVorbearbeitungsAbmaße As Global.System.Data.DataColumn
        
        Private columnTabSpalteVorbearbeitungsToleranzMitte As Global.System.Data.DataColumn
        
        Private columnTabSpalteAnzahl As Global.System.Data.DataColumn
        
        Private columnTabSpalteZone As Global.System.Data.DataColumn
        
        Private columnTabelle_Id As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event TabellenAttributeRowChanged As TabellenAttributeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event TabellenAttributeRowDeleting As TabellenAttributeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event TabellenAttributeRowDeleted As TabellenAttributeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddTabellenAttributeRow(ByVal row As TabellenAttributeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddTabellenAttributeRow( _
                    ByVal HeaderOben As String,  _
                    ByVal HeaderUnten As String,  _
                    ByVal HeaderLanguage As String,  _
                    ByVal SchriftartZeile As String,  _
                    ByVal SchriftstilZeile As String,  _
                    ByVal UnterstrichenZeile As String,  _
                    ByVal DurchgestrichenZeile As String,  _
                    ByVal FettZeile As String,  _
                    ByVal TexthöheZeile As String,  _
                    ByVal FarbeZeile As String,  _
                    ByVal KursivZeile As String,  _
                    ByVal SchriftartKopfZeile As String,  _
                    ByVal SchriftstilKopfZeile As String,  _
                    ByVal UnterstrichenKopfZeile As String,  _
                    ByVal DurchgestrichenKopfZeile As String,  _
                    ByVal FettKopfZeile As String,  _
                    ByVal TexthöheKopfZeile As String,  _
                    ByVal FarbeKopfZeile As String,  _
                    ByVal KursivKopfZeile As String,  _
                    ByVal BreiteSpalteMaß As String,  _
                    ByVal BreiteSpaltePassung As String,  _
                    ByVal BreiteSpalteMaßePassung As String,  _
                    ByVal BreiteSpalteToleranz As String,  _
                    ByVal BreiteSpalteAbmaß As String,  _
                    ByVal BreiteSpalteAbmaßToleranzMitte As String,  _
                    ByVal BreiteSpalteVorbearbeitungsAbmaße As String,  _
                    ByVal BreiteSpalteVorbearbeitungsToleranzMitte As String,  _
                    ByVal BreiteSpalteAnzahl As String,  _
                    ByVal BreiteSpalteZone As String,  _
                    ByVal RasterStrichStärke As String,  _
                    ByVal RahmenStrichStärke As String,  _
                    ByVal SpaltenBreiteAutomatisch As String,  _
                    ByVal TabSpalteMaß As String,  _
                    ByVal TabSpaltePassung As String,  _
                    ByVal TabSpalteMaßePassung As String,  _
                    ByVal TabSpalteToleranz As String,  _
                    ByVal TabSpalteAbmaß As String,  _
                    ByVal TabSpalteAbmaßToleranzMitte As String,  _
                    ByVal TabSpalteVorbearbeitungsAbmaße As String,  _
                    ByVal TabSpalteVorbearbeitungsToleranzMitte As String,  _
                    ByVal TabSpalteAnzahl As String,  _
                    ByVal TabSpalteZone As String,  _
                    ByVal parentTabelleRowByTabelle_TabellenAttribute As TabelleRow) As TabellenAttributeRow
            Dim rowTabellenAttributeRow As TabellenAttributeRow = CType(Me.NewRow,TabellenAttributeRow)
            Dim columnValuesArray() As Object = New Object() {HeaderOben, HeaderUnten, HeaderLanguage, SchriftartZeile, SchriftstilZeile, UnterstrichenZeile, DurchgestrichenZeile, FettZeile, TexthöheZeile, FarbeZeile, KursivZeile, SchriftartKopfZeile, SchriftstilKopfZeile, UnterstrichenKopfZeile, DurchgestrichenKopfZeile, FettKopfZeile, TexthöheKopfZeile, FarbeKopfZeile, KursivKopfZeile, BreiteSpalteMaß, BreiteSpaltePassung, BreiteSpalteMaßePassung, BreiteSpalteToleranz, BreiteSpalteAbmaß, BreiteSpalteAbmaßToleranzMitte, BreiteSpalteVorbearbeitungsAbmaße, BreiteSpalteVorbearbeitungsToleranzMitte, BreiteSpalteAnzahl, BreiteSpalteZone, RasterStrichStärke, RahmenStrichStärke, SpaltenBreiteAutomatisch, TabSpalteMaß, TabSpaltePassung, TabSpalteMaßePassung, TabSpalteToleranz, TabSpalteAbmaß, TabSpalteAbmaßToleranzMitte, TabSpalteVorbearbeitungsAbmaße, TabSpalteVorbearbeitungsToleranzMitte, TabSpalteAnzahl, TabSpalteZone, Nothing}
            If (Not (parentTabelleRowByTabelle_TabellenAttribute) Is Nothing) Then
                columnValuesArray(42) = parentTabelleRowByTabelle_TabellenAttribute(0)
            End If
            rowTabellenAttributeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTabellenAttributeRow)
            Return rowTabellenAttributeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TabellenAttributeDataTable = CType(MyBase.Clone,TabellenAttributeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TabellenAttributeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnHeaderOben = MyBase.Columns("HeaderOben")
            Me.columnHeaderUnten = MyBase.Columns("HeaderUnten")
            Me.columnHeaderLanguage = MyBase.Columns("HeaderLanguage")
            Me.columnSchriftartZeile = MyBase.Columns("SchriftartZeile")
            Me.columnSchriftstilZeile = MyBase.Columns("SchriftstilZeile")
            Me.columnUnterstrichenZeile = MyBase.Columns("UnterstrichenZeile")
            Me.columnDurchgestrichenZeile = MyBase.Columns("DurchgestrichenZeile")
            Me.columnFettZeile = MyBase.Columns("FettZeile")
            Me.columnTexthöheZeile = MyBase.Columns("TexthöheZeile")
            Me.columnFarbeZeile = MyBase.Columns("FarbeZeile")
            Me.columnKursivZeile = MyBase.Columns("KursivZeile")
            Me.columnSchriftartKopfZeile = MyBase.Columns("SchriftartKopfZeile")
            Me.columnSchriftstilKopfZeile = MyBase.Columns("SchriftstilKopfZeile")
            Me.columnUnterstrichenKopfZeile = MyBase.Columns("UnterstrichenKopfZeile")
            Me.columnDurchgestrichenKopfZeile = MyBase.Columns("DurchgestrichenKopfZeile")
            Me.columnFettKopfZeile = MyBase.Columns("FettKopfZeile")
            Me.columnTexthöheKopfZeile = MyBase.Columns("TexthöheKopfZeile")
            Me.columnFarbeKopfZeile = MyBase.Columns("FarbeKopfZeile")
            Me.columnKursivKopfZeile = MyBase.Columns("KursivKopfZeile")
            Me.columnBreiteSpalteMaß = MyBase.Columns("BreiteSpalteMaß")
            Me.columnBreiteSpaltePassung = MyBase.Columns("BreiteSpaltePassung")
            Me.columnBreiteSpalteMaßePassung = MyBase.Columns("BreiteSpalteMaßePassung")
            Me.columnBreiteSpalteToleranz = MyBase.Columns("BreiteSpalteToleranz")
            Me.columnBreiteSpalteAbmaß = MyBase.Columns("BreiteSpalteAbmaß")
            Me.columnBreiteSpalteAbmaßToleranzMitte = MyBase.Columns("BreiteSpalteAbmaßToleranzMitte")
            Me.columnBreiteSpalteVorbearbeitungsAbmaße = MyBase.Columns("BreiteSpalteVorbearbeitungsAbmaße")
            Me.columnBreiteSpalteVorbearbeitungsToleranzMitte = MyBase.Columns("BreiteSpalteVorbearbeitungsToleranzMitte")
            Me.columnBreiteSpalteAnzahl = MyBase.Columns("BreiteSpalteAnzahl")
            Me.columnBreiteSpalteZone = MyBase.Columns("BreiteSpalteZone")
            Me.columnRasterStrichStärke = MyBase.Columns("RasterStrichStärke")
            Me.columnRahmenStrichStärke = MyBase.Columns("RahmenStrichStärke")
            Me.columnSpaltenBreiteAutomatisch = MyBase.Columns("SpaltenBreiteAutomatisch")
            Me.columnTabSpalteMaß = MyBase.Columns("TabSpalteMaß")
            Me.columnTabSpaltePassung = MyBase.Columns("TabSpaltePassung")
            Me.columnTabSpalteMaßePassung = MyBase.Columns("TabSpalteMaßePassung")
            Me.columnTabSpalteToleranz = MyBase.Columns("TabSpalteToleranz")
            Me.columnTabSpalteAbmaß = MyBase.Columns("TabSpalteAbmaß")
            Me.columnTabSpalteAbmaßToleranzMitte = MyBase.Columns("TabSpalteAbmaßToleranzMitte")
            Me.columnTabSpalteVorbearbeitungsAbmaße = MyBase.Columns("TabSpalteVorbearbeitungsAbmaße")
            Me.columnTabSpalteVorbearbeitungsToleranzMitte = MyBase.Columns("TabSpalteVorbearbeitungsToleranzMitte")
            Me.columnTabSpalteAnzahl = MyBase.Columns("TabSpalteAnzahl")
            Me.columnTabSpalteZone = MyBase.Columns("TabSpalteZone")
            Me.columnTabelle_Id = MyBase.Columns("Tabelle_Id")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnHeaderOben = New Global.System.Data.DataColumn("HeaderOben", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnHeaderOben)
            Me.columnHeaderUnten = New Global.System.Data.DataColumn("HeaderUnten", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnHeaderUnten)
            Me.columnHeaderLanguage = New Global.System.Data.DataColumn("HeaderLanguage", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnHeaderLanguage)
            Me.columnSchriftartZeile = New Global.System.Data.DataColumn("SchriftartZeile", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnSchriftartZeile)
            Me.columnSchriftstilZeile = New Global.System.Data.DataColumn("SchriftstilZeile", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnSchriftstilZeile)
            Me.columnUnterstrichenZeile = New Global.System.Data.DataColumn("UnterstrichenZeile", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnUnterstrichenZeile)
            Me.columnDurchgestrichenZeile = New Global.System.Data.DataColumn("DurchgestrichenZeile", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnDurchgestrichenZeile)
            Me.columnFettZeile = New Global.System.Data.DataColumn("FettZeile", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnFettZeile)
            Me.columnTexthöheZeile = New Global.System.Data.DataColumn("TexthöheZeile", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnTexthöheZeile)
            Me.columnFarbeZeile = New Global.System.Data.DataColumn("FarbeZeile", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnFarbeZeile)
            Me.columnKursivZeile = New Global.System.Data.DataColumn("KursivZeile", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnKursivZeile)
            Me.columnSchriftartKopfZeile = New Global.System.Data.DataColumn("SchriftartKopfZeile", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnSchriftartKopfZeile)
            Me.columnSchriftstilKopfZeile = New Global.System.Data.DataColumn("SchriftstilKopfZeile", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnSchriftstilKopfZeile)
            Me.columnUnterstrichenKopfZeile = New Global.System.Data.DataColumn("UnterstrichenKopfZeile", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnUnterstrichenKopfZeile)
            Me.columnDurchgestrichenKopfZeile = New Global.System.Data.DataColumn("DurchgestrichenKopfZeile", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnDurchgestrichenKopfZeile)
            Me.columnFettKopfZeile = New Global.System.Data.DataColumn("FettKopfZeile", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnFettKopfZeile)
            Me.columnTexthöheKopfZeile = New Global.System.Data.DataColumn("TexthöheKopfZeile", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnTexthöheKopfZeile)
            Me.columnFarbeKopfZeile = New Global.System.Data.DataColumn("FarbeKopfZeile", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnFarbeKopfZeile)
            Me.columnKursivKopfZeile = New Global.System.Data.DataColumn("KursivKopfZeile", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnKursivKopfZeile)
            Me.columnBreiteSpalteMaß = New Global.System.Data.DataColumn("BreiteSpalteMaß", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnBreiteSpalteMaß)
            Me.columnBreiteSpaltePassung = New Global.System.Data.DataColumn("BreiteSpaltePassung", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnBreiteSpaltePassung)
            Me.columnBreiteSpalteMaßePassung = New Global.System.Data.DataColumn("BreiteSpalteMaßePassung", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnBreiteSpalteMaßePassung)
            Me.columnBreiteSpalteToleranz = New Global.System.Data.DataColumn("BreiteSpalteToleranz", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnBreiteSpalteToleranz)
            Me.columnBreiteSpalteAbmaß = New Global.System.Data.DataColumn("BreiteSpalteAbmaß", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnBreiteSpalteAbmaß)
            Me.columnBreiteSpalteAbmaßToleranzMitte = New Global.System.Data.DataColumn("BreiteSpalteAbmaßToleranzMitte", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnBreiteSpalteAbmaßToleranzMitte)
            Me.columnBreiteSpalteVorbearbeitungsAbmaße = New Global.System.Data.DataColumn("BreiteSpalteVorbearbeitungsAbmaße", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnBreiteSpalteVorbearbeitungsAbmaße)
            Me.columnBreiteSpalteVorbearbeitungsToleranzMitte = New Global.System.Data.DataColumn("BreiteSpalteVorbearbeitungsToleranzMitte", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnBreiteSpalteVorbearbeitungsToleranzMitte)
            Me.columnBreiteSpalteAnzahl = New Global.System.Data.DataColumn("BreiteSpalteAnzahl", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            Me.columnBreiteSpalteAnzahl.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "BreiteSpalteAnzahl")
            Me.columnBreiteSpalteAnzahl.ExtendedProperties.Add("Generator_UserColumnName", "BreiteSpalteAnzahl")
            MyBase.Columns.Add(Me.columnBreiteSpalteAnzahl)
            Me.columnBreiteSpalteZone = New Global.System.Data.DataColumn("BreiteSpalteZone", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            Me.columnBreiteSpalteZone.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "BreiteSpalteZone")
            Me.columnBreiteSpalteZone.ExtendedProperties.Add("Generator_UserColumnName", "BreiteSpalteZone")
            MyBase.Columns.Add(Me.columnBreiteSpalteZone)
            Me.columnRasterStrichStärke = New Global.System.Data.DataColumn("RasterStrichStärke", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnRasterStrichStärke)
            Me.columnRahmenStrichStärke = New Global.System.Data.DataColumn("RahmenStrichStärke", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnRahmenStrichStärke)
            Me.columnSpaltenBreiteAutomatisch = New Global.System.Data.DataColumn("SpaltenBreiteAutomatisch", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnSpaltenBreiteAutomatisch)
            Me.columnTabSpalteMaß = New Global.System.Data.DataColumn("TabSpalteMaß", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnTabSpalteMaß)
            Me.columnTabSpaltePassung = New Global.System.Data.DataColumn("TabSpaltePassung", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnTabSpaltePassung)
            Me.columnTabSpalteMaßePassung = New Global.System.Data.DataColumn("TabSpalteMaßePassung", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnTabSpalteMaßePassung)
            Me.columnTabSpalteToleranz = New Global.System.Data.DataColumn("TabSpalteToleranz", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnTabSpalteToleranz)
            Me.columnTabSpalteAbmaß = New Global.System.Data.DataColumn("TabSpalteAbmaß", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnTabSpalteAbmaß)
            Me.columnTabSpalteAbmaßToleranzMitte = New Global.System.Data.DataColumn("TabSpalteAbmaßToleranzMitte", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnTabSpalteAbmaßToleranzMitte)
            Me.columnTabSpalteVorbearbeitungsAbmaße = New Global.System.Data.DataColumn("TabSpalteVorbearbeitungsAbmaße", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnTabSpalteVorbearbeitungsAbmaße)
            Me.columnTabSpalteVorbearbeitungsToleranzMitte = New Global.System.Data.DataColumn("TabSpalteVorbearbeitungsToleranzMitte", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnTabSpalteVorbearbeitungsToleranzMitte)
            Me.columnTabSpalteAnzahl = New Global.System.Data.DataColumn("TabSpalteAnzahl", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnTabSpalteAnzahl)
            Me.columnTabSpalteZone = New Global.System.Data.DataColumn("TabSpalteZone", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnTabSpalteZone)
            Me.columnTabelle_Id = New Global.System.Data.DataColumn("Tabelle_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnTabelle_Id)
            Me.columnHeaderOben.Namespace = ""
            Me.columnHeaderUnten.Namespace = ""
            Me.columnHeaderLanguage.Namespace = ""
            Me.columnSchriftartZeile.Namespace = ""
            Me.columnSchriftstilZeile.Namespace = ""
            Me.columnUnterstrichenZeile.Namespace = ""
            Me.columnDurchgestrichenZeile.Namespace = ""
            Me.columnFettZeile.Namespace = ""
            Me.columnTexthöheZeile.Namespace = ""
            Me.columnFarbeZeile.Namespace = ""
            Me.columnKursivZeile.Namespace = ""
            Me.columnSchriftartKopfZeile.Namespace = ""
            Me.columnSchriftstilKopfZeile.Namespace = ""
            Me.columnUnterstrichenKopfZeile.Namespace = ""
            Me.columnDurchgestrichenKopfZeile.Namespace = ""
            Me.columnFettKopfZeile.Namespace = ""
            Me.columnTexthöheKopfZeile.Namespace = ""
            Me.columnFarbeKopfZeile.Namespace = ""
            Me.columnKursivKopfZeile.Namespace = ""
            Me.columnBreiteSpalteMaß.Namespace = ""
            Me.columnBreiteSpaltePassung.Namespace = ""
            Me.columnBreiteSpalteMaßePassung.Namespace = ""
            Me.columnBreiteSpalteToleranz.Namespace = ""
            Me.columnBreiteSpalteAbmaß.Namespace = ""
            Me.columnBreiteSpalteAbmaßToleranzMitte.Namespace = ""
            Me.columnBreiteSpalteVorbearbeitungsAbmaße.Namespace = ""
            Me.columnBreiteSpalteVorbearbeitungsToleranzMitte.Namespace = ""
            Me.columnBreiteSpalteAnzahl.Namespace = ""
            Me.columnBreiteSpalteZone.Namespace = ""
            Me.columnRasterStrichStärke.Namespace = ""
            Me.columnRahmenStrichStärke.Namespace = ""
            Me.columnSpaltenBreiteAutomatisch.Namespace = ""
            Me.columnTabSpalteMaß.Namespace = ""
            Me.columnTabSpaltePassung.Namespace = ""
            Me.columnTabSpalteMaßePassung.Namespace = ""
            Me.columnTabSpalteToleranz.Namespace = ""
            Me.columnTabSpalteAbmaß.Namespace = ""
            Me.columnTabSpalteAbmaßToleranzMitte.Namespace = ""
            Me.columnTabSpalteVorbearbeitungsAbmaße.Namespace = ""
            Me.columnTabSpalteVorbearbeitungsToleranzMitte.Namespace = ""
            Me.columnTabSpalteAnzahl.Namespace = ""
            Me.columnTabSpalteZone.Namespace = ""
            Me.columnTabelle_Id.Namespace = ""
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewTabellenAttributeRow() As TabellenAttributeRow
            Return CType(Me.NewRow,TabellenAttributeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TabellenAttributeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TabellenAttributeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TabellenAttributeRowChangedEvent) Is Nothing) Then
                RaiseEvent TabellenAttributeRowChanged(Me, New TabellenAttributeRowChangeEvent(CType(e.Row,TabellenAttributeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TabellenAttributeRowChangingEvent) Is Nothing) Then
                RaiseEvent TabellenAttributeRowChanging(Me, New TabellenAttributeRowChangeEvent(CType(e.Row,TabellenAttributeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TabellenAttributeRowDeletedEvent) Is Nothing) Then
                RaiseEvent TabellenAttributeRowDeleted(Me, New TabellenAttributeRowChangeEvent(CType(e.Row,TabellenAttributeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TabellenAttributeRowDeletingEvent) Is Nothing) Then
                RaiseEvent TabellenAttributeRowDeleting(Me, New TabellenAttributeRowChangeEvent(CType(e.Row,TabellenAttributeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveTabellenAttributeRow(ByVal row As TabellenAttributeRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
