Option Strict Off
Option Explicit On

Partial Public Class KartyClenuDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Ulovky2019DataTable
        Inherits Global.System.Data.TypedTableBase(Of Ulovky2019Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AmurKSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmurKS
            End Get
        End Property
        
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Ulovky2019Row
            Get
                Return CType(Me.Rows(index),Ulovky2019Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddUlovky2019Row(ByVal row As Ulovky2019Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddUlovky2019Row(ByVal parentCleniRowByCleni_Ulovky2019 As CleniRow, ByVal Kupon As String, ByVal Revir As Integer, ByVal Podrevir As Short, ByVal Dochazky As Short, ByVal KaprKS As Integer, ByVal LinKS As Integer, ByVal CejnKS As Integer, ByVal TloustKs As Integer, ByVal OkounKS As Integer, ByVal ParmaKS As Integer, ByVal OstroretkaKS As Integer, ByVal PodoustevKS As Integer, ByVal StikaKS As Integer, ByVal CandatKS As Integer, ByVal SumecKS As Integer, ByVal UhorKS As Integer, ByVal PObecnyKS As Integer, ByVal PDuhovyKS As Integer, ByVal LipanKS As Integer, ByVal SivenKS As Integer, ByVal BolenKS As Integer, ByVal ManenaKS As Integer, ByVal HlavatkaKS As Integer, ByVal AmurKS As Integer, ByVal TolstolobikKS As Integer, ByVal KarasKS As Integer, ByVal MnikKS As Integer, ByVal JesenKS As Integer, ByVal OstatniKS As Integer, ByVal CelkemKS As Integer, ByVal KaprKG As Single, ByVal LinKG As Single, ByVal CejnKG As Single, ByVal TloustKG As Single, ByVal OkounKG As Single, ByVal ParmaKG As Single, ByVal OstroretkaKG As Single, ByVal PodoustevKG As Single, ByVal StikaKG As Single, ByVal CandatKG As Single, ByVal SumecKG As Single, ByVal UhorKG As Single, ByVal PObecnyKG As Single, ByVal PDuhovyKG As Single, ByVal LipanKG As Single, ByVal SivenKG As Single, ByVal BolenKG As Single, ByVal ManenaKG As Single, ByVal HlavatkaKG As Single, ByVal AmurKG As Single, ByVal TolstolobikKG As Single, ByVal KarasKG As Single, ByVal MnikKG As Single, ByVal JesenKG As Single, ByVal OstatniKG As Single, ByVal CelkemKG As Single) As Ulovky2019Row
            Dim rowUlovky2019Row As Ulovky2019Row = CType(Me.NewRow,Ulovky2019Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Kupon, Revir, Podrevir, Dochazky, KaprKS, LinKS, CejnKS, TloustKs, OkounKS, ParmaKS, OstroretkaKS, PodoustevKS, StikaKS, CandatKS, SumecKS, UhorKS, PObecnyKS, PDuhovyKS, LipanKS, SivenKS, BolenKS, ManenaKS, HlavatkaKS, AmurKS, TolstolobikKS, KarasKS, MnikKS, JesenKS, OstatniKS, CelkemKS, KaprKG, LinKG, CejnKG, TloustKG, OkounKG, ParmaKG, OstroretkaKG, PodoustevKG, StikaKG, CandatKG, SumecKG, UhorKG, PObecnyKG, PDuhovyKG, LipanKG, SivenKG, BolenKG, ManenaKG, HlavatkaKG, AmurKG, TolstolobikKG, KarasKG, MnikKG, JesenKG, OstatniKG, CelkemKG}
            If (Not (parentCleniRowByCleni_Ulovky2019) Is Nothing) Then
                columnValuesArray(1) = parentCleniRowByCleni_Ulovky2019(1)
            End If
            rowUlovky2019Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowUlovky2019Row)
            Return rowUlovky2019Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As Ulovky2019Row
            Return CType(Me.Rows.Find(New Object() {ID}),Ulovky2019Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Ulovky2019DataTable = CType(MyBase.Clone,Ulovky2019DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Ulovky2019DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnIDClena = MyBase.Columns("IDClena")
            Me.columnKupon = MyBase.Columns("Kupon")
            Me.columnRevir = MyBase.Columns("Revir")
            Me.columnPodrevir = MyBase.Columns("Podrevir")
            Me.columnDochazky = MyBase.Columns("Dochazky")
            Me.columnKaprKS = MyBase.Columns("KaprKS")
            Me.columnLinKS = MyBase.Columns("LinKS")
            Me.columnCejnKS = MyBase.Columns("CejnKS")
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
        End Sub
        
    End Class
    
End Class
