Option Strict Off
Option Explicit On

Partial Public Class KartyClenuDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Ulovky2016DataTable
        Inherits Global.System.Data.TypedTableBase(Of Ulovky2016Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddUlovky2016Row(ByVal parentCleniRowByCleni_Ulovky2016 As CleniRow, ByVal Kupon As String, ByVal Revir As Integer, ByVal Podrevir As Short, ByVal Dochazky As Short, ByVal KaprKS As Integer, ByVal LinKS As Integer, ByVal CejnKS As Integer, ByVal TloustKs As Integer, ByVal OkounKS As Integer, ByVal ParmaKS As Integer, ByVal OstroretkaKS As Integer, ByVal PodoustevKS As Integer, ByVal StikaKS As Integer, ByVal CandatKS As Integer, ByVal SumecKS As Integer, ByVal UhorKS As Integer, ByVal PObecnyKS As Integer, ByVal PDuhovyKS As Integer, ByVal LipanKS As Integer, ByVal SivenKS As Integer, ByVal BolenKS As Integer, ByVal ManenaKS As Integer, ByVal HlavatkaKS As Integer, ByVal AmurKS As Integer, ByVal TolstolobikKS As Integer, ByVal KarasKS As Integer, ByVal MnikKS As Integer, ByVal JesenKS As Integer, ByVal OstatniKS As Integer, ByVal CelkemKS As Integer, ByVal KaprKG As Single, ByVal LinKG As Single, ByVal CejnKG As Single, ByVal TloustKG As Single, ByVal OkounKG As Single, ByVal ParmaKG As Single, ByVal OstroretkaKG As Single, ByVal PodoustevKG As Single, ByVal StikaKG As Single, ByVal CandatKG As Single, ByVal SumecKG As Single, ByVal UhorKG As Single, ByVal PObecnyKG As Single, ByVal PDuhovyKG As Single, ByVal LipanKG As Single, ByVal SivenKG As Single, ByVal BolenKG As Single, ByVal ManenaKG As Single, ByVal HlavatkaKG As Single, ByVal AmurKG As Single, ByVal TolstolobikKG As Single, ByVal KarasKG As Single, ByVal MnikKG As Single, ByVal JesenKG As Single, ByVal OstatniKG As Single, ByVal CelkemKG As Single) As Ulovky2016Row
            Dim rowUlovky2016Row As Ulovky2016Row = CType(Me.NewRow,Ulovky2016Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Kupon, Revir, Podrevir, Dochazky, KaprKS, LinKS, CejnKS, TloustKs, OkounKS, ParmaKS, OstroretkaKS, PodoustevKS, StikaKS, CandatKS, SumecKS, UhorKS, PObecnyKS, PDuhovyKS, LipanKS, SivenKS, BolenKS, ManenaKS, HlavatkaKS, AmurKS, TolstolobikKS, KarasKS, MnikKS, JesenKS, OstatniKS, CelkemKS, KaprKG, LinKG, CejnKG, TloustKG, OkounKG, ParmaKG, OstroretkaKG, PodoustevKG, StikaKG, CandatKG, SumecKG, UhorKG, PObecnyKG, PDuhovyKG, LipanKG, SivenKG, BolenKG, ManenaKG, HlavatkaKG, AmurKG, TolstolobikKG, KarasKG, MnikKG, JesenKG, OstatniKG, CelkemKG}
            If (parentCleniRowByCleni_Ulovky2016 Is Nothing) = false Then
                columnValuesArray(1) = parentCleniRowByCleni_Ulovky2016(1)
            End If
            rowUlovky2016Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowUlovky2016Row)
            Return rowUlovky2016Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As Ulovky2016Row
            Return CType(Me.Rows.Find(New Object() {ID}),Ulovky2016Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Ulovky2016DataTable = CType(MyBase.Clone,Ulovky2016DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Ulovky2016DataTable()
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
        Public Function NewUlovky2016Row() As Ulovky2016Row
            Return CType(Me.NewRow,Ulovky2016Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Ulovky2016Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Ulovky2016Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Ulovky2016RowChangedEvent) Is Nothing) Then
                RaiseEvent Ulovky2016RowChanged(Me, New Ulovky2016RowChangeEvent(CType(e.Row,Ulovky2016Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Ulovky2016RowChangingEvent) Is Nothing) Then
                RaiseEvent Ulovky2016RowChanging(Me, New Ulovky2016RowChangeEvent(CType(e.Row,Ulovky2016Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Ulovky2016RowDeletedEvent) Is Nothing) Then
                RaiseEvent Ulovky2016RowDeleted(Me, New Ulovky2016RowChangeEvent(CType(e.Row,Ulovky2016Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Ulovky2016RowDeletingEvent) Is Nothing) Then
                RaiseEvent Ulovky2016RowDeleting(Me, New Ulovky2016RowChangeEvent(CType(e.Row,Ulovky2016Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveUlovky2016Row(ByVal row As Ulovky2016Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As KartyClenuDataSet = New KartyClenuDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Ulovky2016DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Ulovky2017DataTable
        Inherits Global.System.Data.TypedTableBase(Of Ulovky2017Row)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnIDClena As Global.System.Data.DataColumn
        
        Private columnKupon As Global.System.Data.DataColumn
        
        Private columnRevir As Global.System.Data.DataColumn
        
        Private columnPodrevir As Global.System.Data.DataColumn
        
        Private columnDochazky As Global.System.Data.DataColumn
        
        Private columnKaprKS As Global.System.Data.DataColumn
        
        Private columnLinKS As Global.System.Data.DataColumn
        
        Private columnCejnKS As Global.System.Data.DataColumn
        
        Private columnTloustKs As Global.System.Data.DataColumn
        
        Private columnOkounKS As Global.System.Data.DataColumn
        
        Private columnParmaKS As Global.System.Data.DataColumn
        
        Private columnOstroretkaKS As Global.System.Data.DataColumn
        
        Private columnPodoustevKS As Global.System.Data.DataColumn
        
        Private columnStikaKS As Global.System.Data.DataColumn
        
        Private columnCandatKS As Global.System.Data.DataColumn
        
        Private columnSumecKS As Global.System.Data.DataColumn
        
        Private columnUhorKS As Global.System.Data.DataColumn
        
        Private columnPObecnyKS As Global.System.Data.DataColumn
        
        Private columnPDuhovyKS As Global.System.Data.DataColumn
        
        Private columnLipanKS As Global.System.Data.DataColumn
        
        Private columnSivenKS As Global.System.Data.DataColumn
        
        Private columnBolenKS As Global.System.Data.DataColumn
        
        Private columnManenaKS As Global.System.Data.DataColumn
        
        Private columnHlavatkaKS As Global.System.Data.DataColumn
        
        Private columnAmurKS As Global.System.Data.DataColumn
        
        Private columnTolstolobikKS As Global.System.Data.DataColumn
        
        Private columnKarasKS As Global.System.Data.DataColumn
        
        Private columnMnikKS As Global.System.Data.DataColumn
        
        Private columnJesenKS As Global.System.Data.DataColumn
        
        Private columnOstatniKS As Global.System.Data.DataColumn
        
        Private columnCelkemKS As Global.System.Data.DataColumn
        
        Private columnKaprKG As Global.System.Data.DataColumn
        
        Private columnLinKG As Global.System.Data.DataColumn
        
        Private columnCejnKG As Global.System.Data.DataColumn
        
        Private columnTloustKG As Global.System.Data.DataColumn
        
        Private columnOkounKG As Global.System.Data.DataColumn
        
        Private columnParmaKG As Global.System.Data.DataColumn
        
        Private columnOstroretkaKG As Global.System.Data.DataColumn
        
        Private columnPodoustevKG As Global.System.Data.DataColumn
        
        Private columnStikaKG As Global.System.Data.DataColumn
        
        Private columnCandatKG As Global.System.Data.DataColumn
        
        Private columnSumecKG As Global.System.Data.DataColumn
        
        Private columnUhorKG As Global.System.Data.DataColumn
        
        Private columnPObecnyKG As Global.System.Data.DataColumn
        
        Private columnPDuhovyKG As Global.System.Data.DataColumn
        
        Private columnLipanKG As Global.System.Data.DataColumn
        
        Private columnSivenKG As Global.System.Data.DataColumn
        
        Private columnBolenKG As Global.System.Data.DataColumn
        
        Private columnManenaKG As Global.System.Data.DataColumn
        
        Private columnHlavatkaKG As Global.System.Data.DataColumn
        
        Private columnAmurKG As Global.System.Data.DataColumn
        
        Private columnTolstolobikKG As Global.System.Data.DataColumn
        
        Private columnKarasKG As Global.System.Data.DataColumn
        
        Private columnMnikKG As Global.System.Data.DataColumn
        
        Private columnJesenKG As Global.System.Data.DataColumn
        
        Private columnOstatniKG As Global.System.Data.DataColumn
        
        Private columnCelkemKG As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Ulovky2017"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Ulovky2017RowChanging As Ulovky2017RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Ulovky2017RowChanged As Ulovky2017RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Ulovky2017RowDeleting As Ulovky2017RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Ulovky2017RowDeleted As Ulovky2017RowChangeEventHandler
        
    End Class
    
End Class
