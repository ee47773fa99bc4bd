Namespace KartyClenuDataSetTableAdapters
    
    Partial Public Class CleniTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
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
                    ByVal Upozorneni As String,  _
                    ByVal Original_ID As Integer,  _
                    ByVal Original_Legitimace As Integer,  _
                    ByVal Original_TitulPred As String,  _
                    ByVal Original_TitulZa As String,  _
                    ByVal Original_Jmeno As String,  _
                    ByVal Original_Prijmeni As String,  _
                    ByVal Original_DatumNarozeni As Date,  _
                    ByVal Original_Skupina2014 As String,  _
                    ByVal Original_Skupina2015 As String,  _
                    ByVal Original_Skupina2016 As String,  _
                    ByVal Original_Skupina2017 As String,  _
                    ByVal Original_Skupina2018 As String,  _
                    ByVal Original_Skupina2019 As String,  _
                    ByVal Original_Skupina2020 As String,  _
                    ByVal Original_VekovaSkupina2014 As String,  _
                    ByVal Original_VekovaSkupina2015 As String,  _
                    ByVal Original_VekovaSkupina2016 As String,  _
                    ByVal Original_VekovaSkupina2017 As String,  _
                    ByVal Original_VekovaSkupina2018 As String,  _
                    ByVal Original_VekovaSkupina2019 As String,  _
                    ByVal Original_VekovaSkupina2020 As String,  _
                    ByVal Original_StavClenstvi2014 As String,  _
                    ByVal Original_StavClenstvi2015 As String,  _
                    ByVal Original_StavClenstvi2016 As String,  _
                    ByVal Original_StavClenstvi2017 As String,  _
                    ByVal Original_StavClenstvi2018 As String,  _
                    ByVal Original_StavClenstvi2019 As String,  _
                    ByVal Original_StavClenstvi2020 As String,  _
                    ByVal Original_ClenOdRoku As Short,  _
                    ByVal Original_BrigadniVyuziti As String,  _
                    ByVal Original_BrigadniOmezeni2014 As String,  _
                    ByVal Original_BrigadniOmezeni2015 As String,  _
                    ByVal Original_BrigadniOmezeni2016 As String,  _
                    ByVal Original_BrigadniOmezeni2017 As String,  _
                    ByVal Original_BrigadniOmezeni2018 As String,  _
                    ByVal Original_BrigadniOmezeni2019 As String,  _
                    ByVal Original_BrigadniOmezeni2020 As String,  _
                    ByVal Original_Email As String,  _
                    ByVal Original_Telefon As String,  _
                    ByVal Original_Ulice As String,  _
                    ByVal Original_CP As String,  _
                    ByVal Original_Mesto As String,  _
                    ByVal Original_PSC As Integer,  _
                    ByVal Original_PlatceBrigad As Boolean,  _
                    ByVal Original_Zena As Boolean,  _
                    ByVal Original_Znacka As Boolean,  _
                    ByVal Original_ListekVydal As String,  _
                    ByVal Original_ListekCislo As String,  _
                    ByVal Original_ListekPlatnost As String,  _
                    ByVal Original_Znamka2014 As Boolean,  _
                    ByVal Original_Znamka2015 As Boolean,  _
                    ByVal Original_Znamka2016 As Boolean,  _
                    ByVal Original_Znamka2017 As Boolean,  _
                    ByVal Original_Znamka2018 As Boolean,  _
                    ByVal Original_Znamka2019 As Boolean,  _
                    ByVal Original_Znamka2020 As Boolean,  _
                    ByVal Original_Upozorneni As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Legitimace,Integer)
            If (TitulPred Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(TitulPred,String)
            End If
            If (TitulZa Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(TitulZa,String)
            End If
            If (Jmeno Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Jmeno")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Jmeno,String)
            End If
            If (Prijmeni Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Prijmeni")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Prijmeni,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(DatumNarozeni,Date)
            If (Skupina2014 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Skupina2014")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Skupina2014,String)
            End If
            If (Skupina2015 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Skupina2015")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Skupina2015,String)
            End If
            If (Skupina2016 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Skupina2016")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Skupina2016,String)
            End If
            If (Skupina2017 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Skupina2017")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Skupina2017,String)
            End If
            If (Skupina2018 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Skupina2018")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Skupina2018,String)
            End If
            If (Skupina2019 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Skupina2019")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Skupina2019,String)
            End If
            If (Skupina2020 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Skupina2020")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Skupina2020,String)
            End If
            If (VekovaSkupina2014 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("VekovaSkupina2014")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(VekovaSkupina2014,String)
            End If
            If (VekovaSkupina2015 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("VekovaSkupina2015")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(VekovaSkupina2015,String)
            End If
            If (VekovaSkupina2016 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("VekovaSkupina2016")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(VekovaSkupina2016,String)
            End If
            If (VekovaSkupina2017 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("VekovaSkupina2017")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(VekovaSkupina2017,String)
            End If
            If (VekovaSkupina2018 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("VekovaSkupina2018")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(VekovaSkupina2018,String)
            End If
            If (VekovaSkupina2019 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("VekovaSkupina2019")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(VekovaSkupina2019,String)
            End If
            If (VekovaSkupina2020 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("VekovaSkupina2020")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(VekovaSkupina2020,String)
            End If
            If (StavClenstvi2014 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("StavClenstvi2014")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(StavClenstvi2014,String)
            End If
            If (StavClenstvi2015 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("StavClenstvi2015")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(StavClenstvi2015,String)
            End If
            If (StavClenstvi2016 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("StavClenstvi2016")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(StavClenstvi2016,String)
            End If
            If (StavClenstvi2017 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("StavClenstvi2017")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(StavClenstvi2017,String)
            End If
            If (StavClenstvi2018 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("StavClenstvi2018")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(StavClenstvi2018,String)
            End If
            If (StavClenstvi2019 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("StavClenstvi2019")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(StavClenstvi2019,String)
            End If
            If (StavClenstvi2020 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("StavClenstvi2020")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(StavClenstvi2020,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(ClenOdRoku,Short)
            If (BrigadniVyuziti Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(BrigadniVyuziti,String)
            End If
            If (BrigadniOmezeni2014 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BrigadniOmezeni2014")
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(BrigadniOmezeni2014,String)
            End If
            If (BrigadniOmezeni2015 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BrigadniOmezeni2015")
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(BrigadniOmezeni2015,String)
            End If
            If (BrigadniOmezeni2016 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BrigadniOmezeni2016")
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(BrigadniOmezeni2016,String)
            End If
            If (BrigadniOmezeni2017 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BrigadniOmezeni2017")
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(BrigadniOmezeni2017,String)
            End If
            If (BrigadniOmezeni2018 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BrigadniOmezeni2018")
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(BrigadniOmezeni2018,String)
            End If
            If (BrigadniOmezeni2019 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BrigadniOmezeni2019")
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(BrigadniOmezeni2019,String)
            End If
            If (BrigadniOmezeni2020 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BrigadniOmezeni2020")
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(BrigadniOmezeni2020,String)
            End If
            If (Email Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Email,String)
            End If
            If (Telefon Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Telefon,String)
            End If
            If (Ulice Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Ulice,String)
            End If
            If (CP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(CP,String)
            End If
            If (Mesto Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Mesto,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(PSC,Integer)
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(PlatceBrigad,Boolean)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Zena,Boolean)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Znacka,Boolean)
            If (ListekVydal Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(ListekVydal,String)
            End If
            If (ListekCislo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(ListekCislo,String)
            End If
            If (ListekPlatnost Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(ListekPlatnost,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Znamka2014,Boolean)
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Znamka2015,Boolean)
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Znamka2016,Boolean)
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Znamka2017,Boolean)
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Znamka2018,Boolean)
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Znamka2019,Boolean)
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Znamka2020,Boolean)
            If (Upozorneni Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Upozorneni,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_ID,Integer)
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_Legitimace,Integer)
            If (Original_TitulPred Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_TitulPred,String)
            End If
            If (Original_TitulZa Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_TitulZa,String)
            End If
            If (Original_Jmeno Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Jmeno")
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_Jmeno,String)
            End If
            If (Original_Prijmeni Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Prijmeni")
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_Prijmeni,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(67).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_DatumNarozeni,Date)
            If (Original_Skupina2014 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Skupina2014")
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_Skupina2014,String)
            End If
            If (Original_Skupina2015 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Skupina2015")
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_Skupina2015,String)
            End If
            If (Original_Skupina2016 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Skupina2016")
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_Skupina2016,String)
            End If
            If (Original_Skupina2017 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Skupina2017")
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_Skupina2017,String)
            End If
            If (Original_Skupina2018 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Skupina2018")
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_Skupina2018,String)
            End If
            If (Original_Skupina2019 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Skupina2019")
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_Skupina2019,String)
            End If
            If (Original_Skupina2020 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Skupina2020")
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_Skupina2020,String)
            End If
            If (Original_VekovaSkupina2014 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_VekovaSkupina2014")
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_VekovaSkupina2014,String)
            End If
            If (Original_VekovaSkupina2015 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_VekovaSkupina2015")
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_VekovaSkupina2015,String)
            End If
            If (Original_VekovaSkupina2016 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_VekovaSkupina2016")
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_VekovaSkupina2016,String)
            End If
            If (Original_VekovaSkupina2017 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_VekovaSkupina2017")
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_VekovaSkupina2017,String)
            End If
            If (Original_VekovaSkupina2018 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_VekovaSkupina2018")
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_VekovaSkupina2018,String)
            End If
            If (Original_VekovaSkupina2019 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_VekovaSkupina2019")
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_VekovaSkupina2019,String)
            End If
            If (Original_VekovaSkupina2020 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_VekovaSkupina2020")
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_VekovaSkupina2020,String)
            End If
            If (Original_StavClenstvi2014 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_StavClenstvi2014")
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_StavClenstvi2014,String)
            End If
            If (Original_StavClenstvi2015 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_StavClenstvi2015")
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_StavClenstvi2015,String)
            End If
            If (Original_StavClenstvi2016 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_StavClenstvi2016")
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_StavClenstvi2016,String)
            End If
            If (Original_StavClenstvi2017 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_StavClenstvi2017")
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_StavClenstvi2017,String)
            End If
            If (Original_StavClenstvi2018 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_StavClenstvi2018")
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_StavClenstvi2018,String)
            End If
            If (Original_StavClenstvi2019 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_StavClenstvi2019")
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_StavClenstvi2019,String)
            End If
            If (Original_StavClenstvi2020 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_StavClenstvi2020")
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_StavClenstvi2020,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_ClenOdRoku,Short)
            If (Original_BrigadniVyuziti Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_BrigadniVyuziti,String)
            End If
            If (Original_BrigadniOmezeni2014 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BrigadniOmezeni2014")
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_BrigadniOmezeni2014,String)
            End If
            If (Original_BrigadniOmezeni2015 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BrigadniOmezeni2015")
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_BrigadniOmezeni2015,String)
            End If
            If (Original_BrigadniOmezeni2016 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BrigadniOmezeni2016")
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_BrigadniOmezeni2016,String)
            End If
            If (Original_BrigadniOmezeni2017 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BrigadniOmezeni2017")
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_BrigadniOmezeni2017,String)
            End If
            If (Original_BrigadniOmezeni2018 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BrigadniOmezeni2018")
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_BrigadniOmezeni2018,String)
            End If
            If (Original_BrigadniOmezeni2019 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BrigadniOmezeni2019")
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_BrigadniOmezeni2019,String)
            End If
            If (Original_BrigadniOmezeni2020 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BrigadniOmezeni2020")
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_BrigadniOmezeni2020,String)
            End If
            If (Original_Email Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_Email,String)
            End If
            If (Original_Telefon Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_Telefon,String)
            End If
            If (Original_Ulice Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_Ulice,String)
            End If
            If (Original_CP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_CP,String)
            End If
            If (Original_Mesto Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_Mesto,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(139).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_PSC,Integer)
            Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_PlatceBrigad,Boolean)
            Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_Zena,Boolean)
            Me.Adapter.UpdateCommand.Parameters(145).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_Znacka,Boolean)
            If (Original_ListekVydal Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_ListekVydal,String)
            End If
            If (Original_ListekCislo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_ListekCislo,String)
            End If
            If (Original_ListekPlatnost Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_ListekPlatnost,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(153).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_Znamka2014,Boolean)
            Me.Adapter.UpdateCommand.Parameters(155).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_Znamka2015,Boolean)
            Me.Adapter.UpdateCommand.Parameters(157).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_Znamka2016,Boolean)
            Me.Adapter.UpdateCommand.Parameters(159).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_Znamka2017,Boolean)
            Me.Adapter.UpdateCommand.Parameters(161).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_Znamka2018,Boolean)
            Me.Adapter.UpdateCommand.Parameters(163).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_Znamka2019,Boolean)
            Me.Adapter.UpdateCommand.Parameters(165).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_Znamka2020,Boolean)
            If (Original_Upozorneni Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Original_Upozorneni,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
