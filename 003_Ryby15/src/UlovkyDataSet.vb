Option Strict Off
Option Explicit On

Partial Public Class UlovkyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Ulovky2018DataTable
        Inherits Global.System.Data.TypedTableBase(Of Ulovky2018Row)
        
        ''' <summary>
        ''' The column properties return the cached DataColumn, not a value. Use them to index rows
        ''' or build expressions, so that column names are not written as strings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TolstolobikKSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTolstolobikKS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KarasKSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarasKS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MnikKSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMnikKS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JesenKSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJesenKS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OstatniKSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOstatniKS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CelkemKSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCelkemKS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KaprKGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaprKG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LinKGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinKG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CejnKGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCejnKG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TloustKGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTloustKG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OkounKGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOkounKG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ParmaKGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParmaKG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OstroretkaKGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOstroretkaKG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PodoustevKGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPodoustevKG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StikaKGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStikaKG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CandatKGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCandatKG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SumecKGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumecKG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UhorKGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUhorKG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PObecnyKGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPObecnyKG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PDuhovyKGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPDuhovyKG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LipanKGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLipanKG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SivenKGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSivenKG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BolenKGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBolenKG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ManenaKGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnManenaKG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HlavatkaKGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHlavatkaKG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AmurKGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmurKG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TolstolobikKGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTolstolobikKG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KarasKGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarasKG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MnikKGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMnikKG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JesenKGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJesenKG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OstatniKGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOstatniKG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CelkemKGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCelkemKG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DochazkyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDochazky
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) keeps Count out of designer property grids. It has no effect on code
        ''' that reads it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted until AcceptChanges runs, so this can be
                ' larger than the number of live rows.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' This is the default property, so table(i) returns the i-th row already typed as
        ''' Ulovky2018Row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Ulovky2018Row
            Get
                ' An index outside 0 to Count - 1 throws. Rows marked Deleted are still returned
                ' here, and reading their current values throws.
                Return CType(Me.Rows(index),Ulovky2018Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddUlovky2018Row(ByVal row As Ulovky2018Row)
            ' The row must have been created by this table's NewRow and must not already belong to
            ' any table. A row that is already in a table makes Rows.Add throw.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Every column except ID must be supplied. To leave a column at its default, build the row
        ''' with NewRow, set its fields, and use the other overload.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddUlovky2018Row( _
                    ByVal IDClena As Integer,  _
                    ByVal Kupon As String,  _
                    ByVal Revir As Integer,  _
                    ByVal Podrevir As Short,  _
                    ByVal KaprKS As Integer,  _
                    ByVal LinKS As Integer,  _
                    ByVal CejnKS As Integer,  _
                    ByVal TloustKs As Integer,  _
                    ByVal OkounKS As Integer,  _
                    ByVal ParmaKS As Integer,  _
                    ByVal OstroretkaKS As Integer,  _
                    ByVal PodoustevKS As Integer,  _
                    ByVal StikaKS As Integer,  _
                    ByVal CandatKS As Integer,  _
                    ByVal SumecKS As Integer,  _
                    ByVal UhorKS As Integer,  _
                    ByVal PObecnyKS As Integer,  _
                    ByVal PDuhovyKS As Integer,  _
                    ByVal LipanKS As Integer,  _
                    ByVal SivenKS As Integer,  _
                    ByVal BolenKS As Integer,  _
                    ByVal ManenaKS As Integer,  _
                    ByVal HlavatkaKS As Integer,  _
                    ByVal AmurKS As Integer,  _
                    ByVal TolstolobikKS As Integer,  _
                    ByVal KarasKS As Integer,  _
                    ByVal MnikKS As Integer,  _
                    ByVal JesenKS As Integer,  _
                    ByVal OstatniKS As Integer,  _
                    ByVal CelkemKS As Integer,  _
                    ByVal KaprKG As Single,  _
                    ByVal LinKG As Single,  _
                    ByVal CejnKG As Single,  _
                    ByVal TloustKG As Single,  _
                    ByVal OkounKG As Single,  _
                    ByVal ParmaKG As Single,  _
                    ByVal OstroretkaKG As Single,  _
                    ByVal PodoustevKG As Single,  _
                    ByVal StikaKG As Single,  _
                    ByVal CandatKG As Single,  _
                    ByVal SumecKG As Single,  _
                    ByVal UhorKG As Single,  _
                    ByVal PObecnyKG As Single,  _
                    ByVal PDuhovyKG As Single,  _
                    ByVal LipanKG As Single,  _
                    ByVal SivenKG As Single,  _
                    ByVal BolenKG As Single,  _
                    ByVal ManenaKG As Single,  _
                    ByVal HlavatkaKG As Single,  _
                    ByVal AmurKG As Single,  _
                    ByVal TolstolobikKG As Single,  _
                    ByVal KarasKG As Single,  _
                    ByVal MnikKG As Single,  _
                    ByVal JesenKG As Single,  _
                    ByVal OstatniKG As Single,  _
                    ByVal CelkemKG As Single,  _
                    ByVal Dochazky As Short) As Ulovky2018Row
            ' NewRow builds a detached row with this table's schema and default values. It is not
            ' part of Rows until it is added.
            Dim rowUlovky2018Row As Ulovky2018Row = CType(Me.NewRow,Ulovky2018Row)
            ' Values are matched to columns by position, not by name, so this order must match the
            ' table's column order exactly: ID, IDClena, Kupon, Revir, Podrevir, the 25 species
            ' counts, CelkemKS, the 25 species weights, CelkemKG, Dochazky. That is 58 entries. If
            ' a column is inserted or moved, every later value shifts into the wrong column.
            ' Same-typed neighbours such as LinKS and CejnKS can swap without any error.
            Dim columnValuesArray() As Object = New Object() {Nothing, IDClena, Kupon, Revir, Podrevir, KaprKS, LinKS, CejnKS, TloustKs, OkounKS, ParmaKS, OstroretkaKS, PodoustevKS, StikaKS, CandatKS, SumecKS, UhorKS, PObecnyKS, PDuhovyKS, LipanKS, SivenKS, BolenKS, ManenaKS, HlavatkaKS, AmurKS, TolstolobikKS, KarasKS, MnikKS, JesenKS, OstatniKS, CelkemKS, KaprKG, LinKG, CejnKG, TloustKG, OkounKG, ParmaKG, OstroretkaKG, PodoustevKG, StikaKG, CandatKG, SumecKG, UhorKG, PObecnyKG, PDuhovyKG, LipanKG, SivenKG, BolenKG, ManenaKG, HlavatkaKG, AmurKG, TolstolobikKG, KarasKG, MnikKG, JesenKG, OstatniKG, CelkemKG, Dochazky}
            ' ItemArray is set while the row is still detached. The row only joins the table, and
            ' its constraints are only checked, at the Add below.
            rowUlovky2018Row.ItemArray = columnValuesArray
            ' If Add throws, for example over a duplicate key, the exception reaches the caller.
            ' The new row is then left detached and is never returned.
            Me.Rows.Add(rowUlovky2018Row)
            Return rowUlovky2018Row
        End Function
        
        ''' <summary>
        ''' Pass the stored ID of an existing row. The other row values play no part in the search.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As Ulovky2018Row
            ' Rows.Find searches by the table's primary key. The one-element array assumes that
            ' key is the ID column alone. Find returns Nothing when no row has this ID, and throws
            ' MissingPrimaryKeyException if the table has no primary key.
            Return CType(Me.Rows.Find(New Object() {ID}),Ulovky2018Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The cast only succeeds because CreateInstance below makes the base Clone produce an
            ' Ulovky2018DataTable instead of a plain DataTable.
            Dim cln As Ulovky2018DataTable = CType(MyBase.Clone,Ulovky2018DataTable)
            ' MyBase.Clone copies the schema but not the rows, and the copy has its own DataColumn
            ' objects. InitVars re-points this class's column fields at those new objects. Without
            ' it, the clone's column properties would not refer to the clone's own columns.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base DataTable calls this when it needs a new table of the same kind, as in
            ' Clone above. If it returned another type, the cast in Clone would fail.
            Return New Ulovky2018DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns are looked up by name. A name missing from the collection yields Nothing
            ' rather than an error, so a typo or a renamed column leaves that field Nothing. It
            ' then fails later, wherever the column property is used.
            Me.columnID = MyBase.Columns("ID")
            Me.columnIDClena = MyBase.Columns("IDClena")
            Me.columnKupon = MyBase.Columns("Kupon")
            Me.columnRevir = MyBase.Columns("Revir")
            Me.columnPodrevir = MyBase.Columns("Podrevir")
            Me.columnKaprKS = MyBase.Columns("KaprKS")
            Me.columnLinKS = MyBase.Columns("LinKS")
            Me.columnCejnKS = MyBase.Columns("CejnKS")
            ' This column is spelled TloustKs with a lower-case s, unlike TloustKG and the other
            ' KS columns. DataColumnCollection name lookup is case-insensitive when only one
            ' column matches, so this finds a column whether it is named TloustKs or TloustKS.
            Me.columnTloustKs = MyBase.Columns("TloustKs")
            Me.columnOkounKS = MyBase.Columns("OkounKS")
            Me.columnParmaKS = MyBase.Columns("ParmaKS")
            Me.columnOstroretkaKS = MyBase.Columns("OstroretkaKS")
            Me.columnPodoustevKS = MyBase.Columns("PodoustevKS")
            Me.columnStikaKS = MyBase.Columns("StikaKS")
            Me.columnCandatKS = MyBase.Columns("CandatKS")
            Me.columnSumecKS = MyBase.Columns("SumecKS")
            Me.columnUhorKS = MyBase.Columns("UhorKS")
            Me.columnPObecnyKS = MyBase.Columns("PObecnyKS")
            Me.columnPDuhovyKS = MyBase.Columns("PDuhovyKS")
            Me.columnLipanKS = MyBase.Columns("LipanKS")
            Me.columnSivenKS = MyBase.Columns("SivenKS")
            Me.columnBolenKS = MyBase.Columns("BolenKS")
            Me.columnManenaKS = MyBase.Columns("ManenaKS")
            Me.columnHlavatkaKS = MyBase.Columns("HlavatkaKS")
            Me.columnAmurKS = MyBase.Columns("AmurKS")
            Me.columnTolstolobikKS = MyBase.Columns("TolstolobikKS")
            Me.columnKarasKS = MyBase.Columns("KarasKS")
            Me.columnMnikKS = MyBase.Columns("MnikKS")
            Me.columnJesenKS = MyBase.Columns("JesenKS")
            Me.columnOstatniKS = MyBase.Columns("OstatniKS")
            Me.columnCelkemKS = MyBase.Columns("CelkemKS")
            Me.columnKaprKG = MyBase.Columns("KaprKG")
            Me.columnLinKG = MyBase.Columns("LinKG")
            Me.columnCejnKG = MyBase.Columns("CejnKG")
            Me.columnTloustKG = MyBase.Columns("TloustKG")
            Me.columnOkounKG = MyBase.Columns("OkounKG")
            Me.columnParmaKG = MyBase.Columns("ParmaKG")
            Me.columnOstroretkaKG = MyBase.Columns("OstroretkaKG")
            Me.columnPodoustevKG = MyBase.Columns("PodoustevKG")
            Me.columnStikaKG = MyBase.Columns("StikaKG")
            Me.columnCandatKG = MyBase.Columns("CandatKG")
            Me.columnSumecKG = MyBase.Columns("SumecKG")
            Me.columnUhorKG = MyBase.Columns("UhorKG")
            Me.columnPObecnyKG = MyBase.Columns("PObecnyKG")
            Me.columnPDuhovyKG = MyBase.Columns("PDuhovyKG")
            Me.columnLipanKG = MyBase.Columns("LipanKG")
            Me.columnSivenKG = MyBase.Columns("SivenKG")
            Me.columnBolenKG = MyBase.Columns("BolenKG")
            Me.columnManenaKG = MyBase.Columns("ManenaKG")
            Me.columnHlavatkaKG = MyBase.Columns("HlavatkaKG")
            Me.columnAmurKG = MyBase.Columns("AmurKG")
            Me.columnTolstolobikKG = MyBase.Columns("TolstolobikKG")
            Me.columnKarasKG = MyBase.Columns("KarasKG")
            Me.columnMnikKG = MyBase.Columns("MnikKG")
            Me.columnJesenKG = MyBase.Columns("JesenKG")
            Me.columnOstatniKG = MyBase.Columns("OstatniKG")
            Me.columnCelkemKG = MyBase.Columns("CelkemKG")
            Me.columnDochazky = MyBase.Columns("Dochazky")
        End Sub
        
    End Class
    
End Class
