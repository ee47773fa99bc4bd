Partial Public Class KartyClenuDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Ulovky2020DataTable
        Inherits Global.System.Data.TypedTableBase(Of Ulovky2020Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AmurKSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmurKS
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TolstolobikKSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTolstolobikKS
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JesenKSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJesenKS
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OstatniKSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOstatniKS
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LinKGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinKG
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CejnKGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCejnKG
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OstroretkaKGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOstroretkaKG
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UhorKGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUhorKG
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PObecnyKGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPObecnyKG
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AmurKGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmurKG
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JesenKGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJesenKG
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OstatniKGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOstatniKG
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CelkemKGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCelkemKG
            End Get
        End Property
        
        <Global.System.ComponentModel.Browsable(False),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Ulovky2020Row
            Get
                Return CType(Me.Rows(index),Ulovky2020Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddUlovky2020Row(ByVal row As Ulovky2020Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddUlovky2020Row( _
                    ByVal parentCleniRowByCleni_Ulovky2020 As CleniRow,  _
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
                    ByVal CelkemKG As Single) As Ulovky2020Row
            Dim rowUlovky2020Row As Ulovky2020Row = CType(Me.NewRow,Ulovky2020Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Kupon, Revir, Podrevir, Dochazky, KaprKS, LinKS, CejnKS, TloustKs, OkounKS, ParmaKS, OstroretkaKS, PodoustevKS, StikaKS, CandatKS, SumecKS, UhorKS, PObecnyKS, PDuhovyKS, LipanKS, SivenKS, BolenKS, ManenaKS, HlavatkaKS, AmurKS, TolstolobikKS, KarasKS, MnikKS, JesenKS, OstatniKS, CelkemKS, KaprKG, LinKG, CejnKG, TloustKG, OkounKG, ParmaKG, OstroretkaKG, PodoustevKG, StikaKG, CandatKG, SumecKG, UhorKG, PObecnyKG, PDuhovyKG, LipanKG, SivenKG, BolenKG, ManenaKG, HlavatkaKG, AmurKG, TolstolobikKG, KarasKG, MnikKG, JesenKG, OstatniKG, CelkemKG}
            If (Not (parentCleniRowByCleni_Ulovky2020) Is Nothing) Then
                columnValuesArray(1) = parentCleniRowByCleni_Ulovky2020(1)
            End If
            rowUlovky2020Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowUlovky2020Row)
            Return rowUlovky2020Row
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As Ulovky2020Row
            Return CType(Me.Rows.Find(New Object() {ID}),Ulovky2020Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Ulovky2020DataTable = CType(MyBase.Clone,Ulovky2020DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Ulovky2020DataTable()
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
