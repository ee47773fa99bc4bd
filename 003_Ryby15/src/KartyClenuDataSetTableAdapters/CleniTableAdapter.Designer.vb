Namespace KartyClenuDataSetTableAdapters
    
    Partial Public Class CleniTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal Legitimace As Integer,  _
                    ByVal TitulPred As String,  _
                    ByVal TitulZa As String,  _
                    ByVal Jmeno As String,  _
                    ByVal Prijmeni As String,  _
                    ByVal DatumNarozeni As Date,  _
                    ByVal Skupina2014 As String,  _
                    ByVal Skupina2015 As String,  _
                    ByVal Skupina2016 As String,  _
                    ByVal Skupina2017 As String,  _
                    ByVal Skupina2018 As String,  _
                    ByVal Skupina2019 As String,  _
                    ByVal Skupina2020 As String,  _
                    ByVal VekovaSkupina2014 As String,  _
                    ByVal VekovaSkupina2015 As String,  _
                    ByVal VekovaSkupina2016 As String,  _
                    ByVal VekovaSkupina2017 As String,  _
                    ByVal VekovaSkupina2018 As String,  _
                    ByVal VekovaSkupina2019 As String,  _
                    ByVal VekovaSkupina2020 As String,  _
                    ByVal StavClenstvi2014 As String,  _
                    ByVal StavClenstvi2015 As String,  _
                    ByVal StavClenstvi2016 As String,  _
                    ByVal StavClenstvi2017 As String,  _
                    ByVal StavClenstvi2018 As String,  _
                    ByVal StavClenstvi2019 As String,  _
                    ByVal StavClenstvi2020 As String,  _
                    ByVal ClenOdRoku As Short,  _
                    ByVal BrigadniVyuziti As String,  _
                    ByVal BrigadniOmezeni2014 As String,  _
                    ByVal BrigadniOmezeni2015 As String,  _
                    ByVal BrigadniOmezeni2016 As String,  _
                    ByVal BrigadniOmezeni2017 As String,  _
                    ByVal BrigadniOmezeni2018 As String,  _
                    ByVal BrigadniOmezeni2019 As String,  _
                    ByVal BrigadniOmezeni2020 As String,  _
                    ByVal Email As String,  _
                    ByVal Telefon As String,  _
                    ByVal Ulice As String,  _
                    ByVal CP As String,  _
                    ByVal Mesto As String,  _
                    ByVal PSC As Integer,  _
                    ByVal PlatceBrigad As Boolean,  _
                    ByVal Zena As Boolean,  _
                    ByVal Znacka As Boolean,  _
                    ByVal ListekVydal As String,  _
                    ByVal ListekCislo As String,  _
                    ByVal ListekPlatnost As String,  _
                    ByVal Znamka2014 As Boolean,  _
                    ByVal Znamka2015 As Boolean,  _
                    ByVal Znamka2016 As Boolean,  _
                    ByVal Znamka2017 As Boolean,  _
                    ByVal Znamka2018 As Boolean,  _
                    ByVal Znamka2019 As Boolean,  _
                    ByVal Znamka2020 As Boolean,  _
                    ByVal Upozorneni As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Legitimace,Integer)
            If (TitulPred Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(TitulPred,String)
            End If
            If (TitulZa Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(TitulZa,String)
            End If
            If (Jmeno Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Jmeno")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Jmeno,String)
            End If
            If (Prijmeni Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Prijmeni")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Prijmeni,String)
            End If
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(DatumNarozeni,Date)
            If (Skupina2014 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Skupina2014")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Skupina2014,String)
            End If
            If (Skupina2015 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Skupina2015")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Skupina2015,String)
            End If
            If (Skupina2016 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Skupina2016")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Skupina2016,String)
            End If
            If (Skupina2017 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Skupina2017")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Skupina2017,String)
            End If
            If (Skupina2018 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Skupina2018")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Skupina2018,String)
            End If
            If (Skupina2019 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Skupina2019")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Skupina2019,String)
            End If
            If (Skupina2020 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Skupina2020")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Skupina2020,String)
            End If
            If (VekovaSkupina2014 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("VekovaSkupina2014")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(VekovaSkupina2014,String)
            End If
            If (VekovaSkupina2015 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("VekovaSkupina2015")
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(VekovaSkupina2015,String)
            End If
            If (VekovaSkupina2016 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("VekovaSkupina2016")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(VekovaSkupina2016,String)
            End If
            If (VekovaSkupina2017 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("VekovaSkupina2017")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(VekovaSkupina2017,String)
            End If
            If (VekovaSkupina2018 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("VekovaSkupina2018")
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(VekovaSkupina2018,String)
            End If
            If (VekovaSkupina2019 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("VekovaSkupina2019")
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(VekovaSkupina2019,String)
            End If
            If (VekovaSkupina2020 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("VekovaSkupina2020")
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(VekovaSkupina2020,String)
            End If
            If (StavClenstvi2014 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("StavClenstvi2014")
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(StavClenstvi2014,String)
            End If
            If (StavClenstvi2015 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("StavClenstvi2015")
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(StavClenstvi2015,String)
            End If
            If (StavClenstvi2016 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("StavClenstvi2016")
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(StavClenstvi2016,String)
            End If
            If (StavClenstvi2017 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("StavClenstvi2017")
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(StavClenstvi2017,String)
            End If
            If (StavClenstvi2018 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("StavClenstvi2018")
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(StavClenstvi2018,String)
            End If
            If (StavClenstvi2019 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("StavClenstvi2019")
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(StavClenstvi2019,String)
            End If
            If (StavClenstvi2020 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("StavClenstvi2020")
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(StavClenstvi2020,String)
            End If
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(ClenOdRoku,Short)
            If (BrigadniVyuziti Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(BrigadniVyuziti,String)
            End If
            If (BrigadniOmezeni2014 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BrigadniOmezeni2014")
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(BrigadniOmezeni2014,String)
            End If
            If (BrigadniOmezeni2015 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BrigadniOmezeni2015")
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(BrigadniOmezeni2015,String)
            End If
            If (BrigadniOmezeni2016 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BrigadniOmezeni2016")
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(BrigadniOmezeni2016,String)
            End If
            If (BrigadniOmezeni2017 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BrigadniOmezeni2017")
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(BrigadniOmezeni2017,String)
            End If
            If (BrigadniOmezeni2018 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BrigadniOmezeni2018")
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(BrigadniOmezeni2018,String)
            End If
            If (BrigadniOmezeni2019 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BrigadniOmezeni2019")
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(BrigadniOmezeni2019,String)
            End If
            If (BrigadniOmezeni2020 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BrigadniOmezeni2020")
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(BrigadniOmezeni2020,String)
            End If
            If (Email Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(Email,String)
            End If
            If (Telefon Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(Telefon,String)
            End If
            If (Ulice Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(Ulice,String)
            End If
            If (CP Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(CP,String)
            End If
            If (Mesto Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(Mesto,String)
            End If
            Me.Adapter.InsertCommand.Parameters(41).Value = CType(PSC,Integer)
            Me.Adapter.InsertCommand.Parameters(42).Value = CType(PlatceBrigad,Boolean)
            Me.Adapter.InsertCommand.Parameters(43).Value = CType(Zena,Boolean)
            Me.Adapter.InsertCommand.Parameters(44).Value = CType(Znacka,Boolean)
            If (ListekVydal Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(ListekVydal,String)
            End If
            If (ListekCislo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(ListekCislo,String)
            End If
            If (ListekPlatnost Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(ListekPlatnost,String)
            End If
            Me.Adapter.InsertCommand.Parameters(48).Value = CType(Znamka2014,Boolean)
            Me.Adapter.InsertCommand.Parameters(49).Value = CType(Znamka2015,Boolean)
            Me.Adapter.InsertCommand.Parameters(50).Value = CType(Znamka2016,Boolean)
            Me.Adapter.InsertCommand.Parameters(51).Value = CType(Znamka2017,Boolean)
            Me.Adapter.InsertCommand.Parameters(52).Value = CType(Znamka2018,Boolean)
            Me.Adapter.InsertCommand.Parameters(53).Value = CType(Znamka2019,Boolean)
            Me.Adapter.InsertCommand.Parameters(54).Value = CType(Znamka2020,Boolean)
            If (Upozorneni Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(Upozorneni,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
