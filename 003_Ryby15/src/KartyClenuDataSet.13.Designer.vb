Option Strict Off
Option Explicit On

Partial Public Class KartyClenuDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Ulovky2015DataTable
        Inherits Global.System.Data.TypedTableBase(Of Ulovky2015Row)
        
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Ulovky2015Row
            Get
                Return CType(Me.Rows(index),Ulovky2015Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Ulovky2015RowChanging As Ulovky2015RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Ulovky2015RowChanged As Ulovky2015RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Ulovky2015RowDeleting As Ulovky2015RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Ulovky2015RowDeleted As Ulovky2015RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddUlovky2015Row(ByVal row As Ulovky2015Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddUlovky2015Row( _
                    ByVal parentCleniRowByCleni_Ulovky2015 As CleniRow,  _
                    ByVal Kupon As String,  _
                    ByVal Revir As Integer,  _
                    ByVal Podrevir As Short,  _
                    ByVal Dochazky As Short,  _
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
                    ByVal CelkemKG As Single) As Ulovky2015Row
            Dim rowUlovky2015Row As Ulovky2015Row = CType(Me.NewRow,Ulovky2015Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Kupon, Revir, Podrevir, Dochazky, KaprKS, LinKS, CejnKS, TloustKs, OkounKS, ParmaKS, OstroretkaKS, PodoustevKS, StikaKS, CandatKS, SumecKS, UhorKS, PObecnyKS, PDuhovyKS, LipanKS, SivenKS, BolenKS, ManenaKS, HlavatkaKS, AmurKS, TolstolobikKS, KarasKS, MnikKS, JesenKS, OstatniKS, CelkemKS, KaprKG, LinKG, CejnKG, TloustKG, OkounKG, ParmaKG, OstroretkaKG, PodoustevKG, StikaKG, CandatKG, SumecKG, UhorKG, PObecnyKG, PDuhovyKG, LipanKG, SivenKG, BolenKG, ManenaKG, HlavatkaKG, AmurKG, TolstolobikKG, KarasKG, MnikKG, JesenKG, OstatniKG, CelkemKG}
            If (Not (parentCleniRowByCleni_Ulovky2015) Is Nothing) Then
                columnValuesArray(1) = parentCleniRowByCleni_Ulovky2015(1)
            End If
            rowUlovky2015Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowUlovky2015Row)
            Return rowUlovky2015Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As Ulovky2015Row
            Return CType(Me.Rows.Find(New Object() {ID}),Ulovky2015Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Ulovky2015DataTable = CType(MyBase.Clone,Ulovky2015DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Ulovky2015DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = Me.Columns("ID")
            Me.columnIDClena = Me.Columns("IDClena")
            Me.columnKupon = Me.Columns("Kupon")
            Me.columnRevir = Me.Columns("Revir")
            Me.columnPodrevir = Me.Columns("Podrevir")
            Me.columnDochazky = Me.Columns("Dochazky")
            Me.columnKaprKS = Me.Columns("KaprKS")
            Me.columnLinKS = Me.Columns("LinKS")
            Me.columnCejnKS = Me.Columns("CejnKS")
            Me.columnTloustKs = Me.Columns("TloustKs")
            Me.columnOkounKS = Me.Columns("OkounKS")
            Me.columnParmaKS = Me.Columns("ParmaKS")
            Me.columnOstroretkaKS = Me.Columns("OstroretkaKS")
            Me.columnPodoustevKS = Me.Columns("PodoustevKS")
            Me.columnStikaKS = Me.Columns("StikaKS")
            Me.columnCandatKS = Me.Columns("CandatKS")
            Me.columnSumecKS = Me.Columns("SumecKS")
            Me.columnUhorKS = Me.Columns("UhorKS")
            Me.columnPObecnyKS = Me.Columns("PObecnyKS")
            Me.columnPDuhovyKS = Me.Columns("PDuhovyKS")
            Me.columnLipanKS = Me.Columns("LipanKS")
            Me.columnSivenKS = Me.Columns("SivenKS")
            Me.columnBolenKS = Me.Columns("BolenKS")
            Me.columnManenaKS = Me.Columns("ManenaKS")
            Me.columnHlavatkaKS = Me.Columns("HlavatkaKS")
            Me.columnAmurKS = Me.Columns("AmurKS")
            Me.columnTolstolobikKS = Me.Columns("TolstolobikKS")
            Me.columnKarasKS = Me.Columns("KarasKS")
            Me.columnMnikKS = Me.Columns("MnikKS")
            Me.columnJesenKS = Me.Columns("JesenKS")
            Me.columnOstatniKS = Me.Columns("OstatniKS")
            Me.columnCelkemKS = Me.Columns("CelkemKS")
            Me.columnKaprKG = Me.Columns("KaprKG")
            Me.columnLinKG = Me.Columns("LinKG")
            Me.columnCejnKG = Me.Columns("CejnKG")
            Me.columnTloustKG = Me.Columns("TloustKG")
            Me.columnOkounKG = Me.Columns("OkounKG")
            Me.columnParmaKG = Me.Columns("ParmaKG")
            Me.columnOstroretkaKG = Me.Columns("OstroretkaKG")
            Me.columnPodoustevKG = Me.Columns("PodoustevKG")
            Me.columnStikaKG = Me.Columns("StikaKG")
            Me.columnCandatKG = Me.Columns("CandatKG")
            Me.columnSumecKG = Me.Columns("SumecKG")
            Me.columnUhorKG = Me.Columns("UhorKG")
            Me.columnPObecnyKG = Me.Columns("PObecnyKG")
            Me.columnPDuhovyKG = Me.Columns("PDuhovyKG")
            Me.columnLipanKG = Me.Columns("LipanKG")
            Me.columnSivenKG = Me.Columns("SivenKG")
            Me.columnBolenKG = Me.Columns("BolenKG")
            Me.columnManenaKG = Me.Columns("ManenaKG")
            Me.columnHlavatkaKG = Me.Columns("HlavatkaKG")
            Me.columnAmurKG = Me.Columns("AmurKG")
            Me.columnTolstolobikKG = Me.Columns("TolstolobikKG")
            Me.columnKarasKG = Me.Columns("KarasKG")
            Me.columnMnikKG = Me.Columns("MnikKG")
            Me.columnJesenKG = Me.Columns("JesenKG")
            Me.columnOstatniKG = Me.Columns("OstatniKG")
            Me.columnCelkemKG = Me.Columns("CelkemKG")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnIDClena = New Global.System.Data.DataColumn("IDClena", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDClena)
            Me.columnKupon = New Global.System.Data.DataColumn("Kupon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKupon)
            Me.columnRevir = New Global.System.Data.DataColumn("Revir", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRevir)
            Me.columnPodrevir = New Global.System.Data.DataColumn("Podrevir", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPodrevir)
            Me.columnDochazky = New Global.System.Data.DataColumn("Dochazky", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDochazky)
            Me.columnKaprKS = New Global.System.Data.DataColumn("KaprKS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaprKS)
            Me.columnLinKS = New Global.System.Data.DataColumn("LinKS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinKS)
            Me.columnCejnKS = New Global.System.Data.DataColumn("CejnKS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCejnKS)
            Me.columnTloustKs = New Global.System.Data.DataColumn("TloustKs", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTloustKs)
            Me.columnOkounKS = New Global.System.Data.DataColumn("OkounKS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOkounKS)
            Me.columnParmaKS = New Global.System.Data.DataColumn("ParmaKS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParmaKS)
            Me.columnOstroretkaKS = New Global.System.Data.DataColumn("OstroretkaKS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOstroretkaKS)
            Me.columnPodoustevKS = New Global.System.Data.DataColumn("PodoustevKS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPodoustevKS)
            Me.columnStikaKS = New Global.System.Data.DataColumn("StikaKS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStikaKS)
            Me.columnCandatKS = New Global.System.Data.DataColumn("CandatKS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCandatKS)
            Me.columnSumecKS = New Global.System.Data.DataColumn("SumecKS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumecKS)
            Me.columnUhorKS = New Global.System.Data.DataColumn("UhorKS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUhorKS)
            Me.columnPObecnyKS = New Global.System.Data.DataColumn("PObecnyKS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPObecnyKS)
            Me.columnPDuhovyKS = New Global.System.Data.DataColumn("PDuhovyKS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDuhovyKS)
            Me.columnLipanKS = New Global.System.Data.DataColumn("LipanKS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLipanKS)
            Me.columnSivenKS = New Global.System.Data.DataColumn("SivenKS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSivenKS)
            Me.columnBolenKS = New Global.System.Data.DataColumn("BolenKS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBolenKS)
            Me.columnManenaKS = New Global.System.Data.DataColumn("ManenaKS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManenaKS)
            Me.columnHlavatkaKS = New Global.System.Data.DataColumn("HlavatkaKS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHlavatkaKS)
            Me.columnAmurKS = New Global.System.Data.DataColumn("AmurKS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmurKS)
            Me.columnTolstolobikKS = New Global.System.Data.DataColumn("TolstolobikKS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTolstolobikKS)
            Me.columnKarasKS = New Global.System.Data.DataColumn("KarasKS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarasKS)
            Me.columnMnikKS = New Global.System.Data.DataColumn("MnikKS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMnikKS)
            Me.columnJesenKS = New Global.System.Data.DataColumn("JesenKS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJesenKS)
            Me.columnOstatniKS = New Global.System.Data.DataColumn("OstatniKS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOstatniKS)
            Me.columnCelkemKS = New Global.System.Data.DataColumn("CelkemKS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCelkemKS)
            Me.columnKaprKG = New Global.System.Data.DataColumn("KaprKG", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaprKG)
            Me.columnLinKG = New Global.System.Data.DataColumn("LinKG", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinKG)
            Me.columnCejnKG = New Global.System.Data.DataColumn("CejnKG", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCejnKG)
            Me.columnTloustKG = New Global.System.Data.DataColumn("TloustKG", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTloustKG)
            Me.columnOkounKG = New Global.System.Data.DataColumn("OkounKG", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOkounKG)
            Me.columnParmaKG = New Global.System.Data.DataColumn("ParmaKG", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParmaKG)
            Me.columnOstroretkaKG = New Global.System.Data.DataColumn("OstroretkaKG", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOstroretkaKG)
            Me.columnPodoustevKG = New Global.System.Data.DataColumn("PodoustevKG", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPodoustevKG)
            Me.columnStikaKG = New Global.System.Data.DataColumn("StikaKG", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStikaKG)
            Me.columnCandatKG = New Global.System.Data.DataColumn("CandatKG", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCandatKG)
            Me.columnSumecKG = New Global.System.Data.DataColumn("SumecKG", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumecKG)
            Me.columnUhorKG = New Global.System.Data.DataColumn("UhorKG", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUhorKG)
            Me.columnPObecnyKG = New Global.System.Data.DataColumn("PObecnyKG", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPObecnyKG)
            Me.columnPDuhovyKG = New Global.System.Data.DataColumn("PDuhovyKG", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDuhovyKG)
            Me.columnLipanKG = New Global.System.Data.DataColumn("LipanKG", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLipanKG)
            Me.columnSivenKG = New Global.System.Data.DataColumn("SivenKG", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSivenKG)
            Me.columnBolenKG = New Global.System.Data.DataColumn("BolenKG", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBolenKG)
            Me.columnManenaKG = New Global.System.Data.DataColumn("ManenaKG", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManenaKG)
            Me.columnHlavatkaKG = New Global.System.Data.DataColumn("HlavatkaKG", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHlavatkaKG)
            Me.columnAmurKG = New Global.System.Data.DataColumn("AmurKG", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmurKG)
            Me.columnTolstolobikKG = New Global.System.Data.DataColumn("TolstolobikKG", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTolstolobikKG)
            Me.columnKarasKG = New Global.System.Data.DataColumn("KarasKG", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarasKG)
            Me.columnMnikKG = New Global.System.Data.DataColumn("MnikKG", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMnikKG)
            Me.columnJesenKG = New Global.System.Data.DataColumn("JesenKG", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJesenKG)
            Me.columnOstatniKG = New Global.System.Data.DataColumn("OstatniKG", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOstatniKG)
            Me.columnCelkemKG = New Global.System.Data.DataColumn("CelkemKG", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCelkemKG)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnKupon.MaxLength = 12
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewUlovky2015Row() As Ulovky2015Row
            Return CType(Me.NewRow,Ulovky2015Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Ulovky2015Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Ulovky2015Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Ulovky2015RowChangedEvent) Is Nothing) Then
                RaiseEvent Ulovky2015RowChanged(Me, New Ulovky2015RowChangeEvent(CType(e.Row,Ulovky2015Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Ulovky2015RowChangingEvent) Is Nothing) Then
                RaiseEvent Ulovky2015RowChanging(Me, New Ulovky2015RowChangeEvent(CType(e.Row,Ulovky2015Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Ulovky2015RowDeletedEvent) Is Nothing) Then
                RaiseEvent Ulovky2015RowDeleted(Me, New Ulovky2015RowChangeEvent(CType(e.Row,Ulovky2015Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Ulovky2015RowDeletingEvent) Is Nothing) Then
                RaiseEvent Ulovky2015RowDeleting(Me, New Ulovky2015RowChangeEvent(CType(e.Row,Ulovky2015Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveUlovky2015Row(ByVal row As Ulovky2015Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
