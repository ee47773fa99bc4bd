Namespace KartyClenuDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class CleniTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Cleni"
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("Legitimace", "Legitimace")
            tableMapping.ColumnMappings.Add("TitulPred", "TitulPred")
            tableMapping.ColumnMappings.Add("TitulZa", "TitulZa")
            tableMapping.ColumnMappings.Add("Jmeno", "Jmeno")
            tableMapping.ColumnMappings.Add("Prijmeni", "Prijmeni")
            tableMapping.ColumnMappings.Add("DatumNarozeni", "DatumNarozeni")
            tableMapping.ColumnMappings.Add("Skupina2014", "Skupina2014")
            tableMapping.ColumnMappings.Add("Skupina2015", "Skupina2015")
            tableMapping.ColumnMappings.Add("Skupina2016", "Skupina2016")
            tableMapping.ColumnMappings.Add("Skupina2017", "Skupina2017")
            tableMapping.ColumnMappings.Add("Skupina2018", "Skupina2018")
            tableMapping.ColumnMappings.Add("Skupina2019", "Skupina2019")
            tableMapping.ColumnMappings.Add("Skupina2020", "Skupina2020")
            tableMapping.ColumnMappings.Add("VekovaSkupina2014", "VekovaSkupina2014")
            tableMapping.ColumnMappings.Add("VekovaSkupina2015", "VekovaSkupina2015")
            tableMapping.ColumnMappings.Add("VekovaSkupina2016", "VekovaSkupina2016")
            tableMapping.ColumnMappings.Add("VekovaSkupina2017", "VekovaSkupina2017")
            tableMapping.ColumnMappings.Add("VekovaSkupina2018", "VekovaSkupina2018")
            tableMapping.ColumnMappings.Add("VekovaSkupina2019", "VekovaSkupina2019")
            tableMapping.ColumnMappings.Add("VekovaSkupina2020", "VekovaSkupina2020")
            tableMapping.ColumnMappings.Add("StavClenstvi2014", "StavClenstvi2014")
            tableMapping.ColumnMappings.Add("StavClenstvi2015", "StavClenstvi2015")
            tableMapping.ColumnMappings.Add("StavClenstvi2016", "StavClenstvi2016")
            tableMapping.ColumnMappings.Add("StavClenstvi2017", "StavClenstvi2017")
            tableMapping.ColumnMappings.Add("StavClenstvi2018", "StavClenstvi2018")
            tableMapping.ColumnMappings.Add("StavClenstvi2019", "StavClenstvi2019")
            tableMapping.ColumnMappings.Add("StavClenstvi2020", "StavClenstvi2020")
            tableMapping.ColumnMappings.Add("BrigadniVyuziti", "BrigadniVyuziti")
            tableMapping.ColumnMappings.Add("BrigadniOmezeni2014", "BrigadniOmezeni2014")
            tableMapping.ColumnMappings.Add("BrigadniOmezeni2015", "BrigadniOmezeni2015")
            tableMapping.ColumnMappings.Add("BrigadniOmezeni2016", "BrigadniOmezeni2016")
            tableMapping.ColumnMappings.Add("BrigadniOmezeni2017", "BrigadniOmezeni2017")
            tableMapping.ColumnMappings.Add("BrigadniOmezeni2018", "BrigadniOmezeni2018")
            tableMapping.ColumnMappings.Add("BrigadniOmezeni2019", "BrigadniOmezeni2019")
            tableMapping.ColumnMappings.Add("BrigadniOmezeni2020", "BrigadniOmezeni2020")
            tableMapping.ColumnMappings.Add("Email", "Email")
            tableMapping.ColumnMappings.Add("Telefon", "Telefon")
            tableMapping.ColumnMappings.Add("Mesto", "Mesto")
            tableMapping.ColumnMappings.Add("PlatceBrigad", "PlatceBrigad")
            tableMapping.ColumnMappings.Add("Zena", "Zena")
            tableMapping.ColumnMappings.Add("Znacka", "Znacka")
            tableMapping.ColumnMappings.Add("ListekVydal", "ListekVydal")
            tableMapping.ColumnMappings.Add("ListekCislo", "ListekCislo")
            tableMapping.ColumnMappings.Add("ListekPlatnost", "ListekPlatnost")
            tableMapping.ColumnMappings.Add("Znamka2014", "Znamka2014")
            tableMapping.ColumnMappings.Add("Znamka2015", "Znamka2015")
            tableMapping.ColumnMappings.Add("Znamka2016", "Znamka2016")
            tableMapping.ColumnMappings.Add("Znamka2017", "Znamka2017")
            tableMapping.ColumnMappings.Add("Znamka2018", "Znamka2018")
            tableMapping.ColumnMappings.Add("Znamka2019", "Znamka2019")
            tableMapping.ColumnMappings.Add("Znamka2020", "Znamka2020")
            tableMapping.ColumnMappings.Add("Ulice", "Ulice")
            tableMapping.ColumnMappings.Add("CP", "CP")
            tableMapping.ColumnMappings.Add("ClenOdRoku", "ClenOdRoku")
            tableMapping.ColumnMappings.Add("PSC", "PSC")
            tableMapping.ColumnMappings.Add("Upozorneni", "Upozorneni")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM Cleni WHERE ((ID = ?) AND ((? = 1 AND Legitimace IS NULL) OR (Legitim"& _ 
                "ace = ?)) AND ((? = 1 AND TitulPred IS NULL) OR (TitulPred = ?)) AND ((? = 1 AND"& _ 
                " TitulZa IS NULL) OR (TitulZa = ?)) AND ((? = 1 AND Jmeno IS NULL) OR (Jmeno = ?"& _ 
                ")) AND ((? = 1 AND Prijmeni IS NULL) OR (Prijmeni = ?)) AND ((? = 1 AND DatumNar"& _ 
                "ozeni IS NULL) OR (DatumNarozeni = ?)) AND ((? = 1 AND Skupina2014 IS NULL) OR ("& _ 
                "Skupina2014 = ?)) AND ((? = 1 AND Skupina2015 IS NULL) OR (Skupina2015 = ?)) AND"& _ 
                " ((? = 1 AND Skupina2016 IS NULL) OR (Skupina2016 = ?)) AND ((? = 1 AND Skupina2"& _ 
                "017 IS NULL) OR (Skupina2017 = ?)) AND ((? = 1 AND Skupina2018 IS NULL) OR (Skup"& _ 
                "ina2018 = ?)) AND ((? = 1 AND Skupina2019 IS NULL) OR (Skupina2019 = ?)) AND ((?"& _ 
                " = 1 AND Skupina2020 IS NULL) OR (Skupina2020 = ?)) AND ((? = 1 AND VekovaSkupin"& _ 
                "a2014 IS NULL) OR (VekovaSkupina2014 = ?)) AND ((? = 1 AND VekovaSkupina2015 IS "& _ 
                "NULL) OR (VekovaSkupina2015 = ?)) AND ((? = 1 AND VekovaSkupina2016 IS NULL) OR "& _ 
                "(VekovaSkupina2016 = ?)) AND ((? = 1 AND VekovaSkupina2017 IS NULL) OR (VekovaSk"& _ 
                "upina2017 = ?)) AND ((? = 1 AND VekovaSkupina2018 IS NULL) OR (VekovaSkupina2018"& _ 
                " = ?)) AND ((? = 1 AND VekovaSkupina2019 IS NULL) OR (VekovaSkupina2019 = ?)) AN"& _ 
                "D ((? = 1 AND VekovaSkupina2020 IS NULL) OR (VekovaSkupina2020 = ?)) AND ((? = 1"& _ 
                " AND StavClenstvi2014 IS NULL) OR (StavClenstvi2014 = ?)) AND ((? = 1 AND StavCl"& _ 
                "enstvi2015 IS NULL) OR (StavClenstvi2015 = ?)) AND ((? = 1 AND StavClenstvi2016 "& _ 
                "IS NULL) OR (StavClenstvi2016 = ?)) AND ((? = 1 AND StavClenstvi2017 IS NULL) OR"& _ 
                " (StavClenstvi2017 = ?)) AND ((? = 1 AND StavClenstvi2018 IS NULL) OR (StavClens"& _ 
                "tvi2018 = ?)) AND ((? = 1 AND StavClenstvi2019 IS NULL) OR (StavClenstvi2019 = ?"& _ 
                ")) AND ((? = 1 AND StavClenstvi2020 IS NULL) OR (StavClenstvi2020 = ?)) AND ((? "& _ 
                "= 1 AND ClenOdRoku IS NULL) OR (ClenOdRoku = ?)) AND ((? = 1 AND BrigadniVyuziti"& _ 
                " IS NULL) OR (BrigadniVyuziti = ?)) AND ((? = 1 AND BrigadniOmezeni2014 IS NULL)"& _ 
                " OR (BrigadniOmezeni2014 = ?)) AND ((? = 1 AND BrigadniOmezeni2015 IS NULL) OR ("& _ 
                "BrigadniOmezeni2015 = ?)) AND ((? = 1 AND BrigadniOmezeni2016 IS NULL) OR (Briga"& _ 
                "dniOmezeni2016 = ?)) AND ((? = 1 AND BrigadniOmezeni2017 IS NULL) OR (BrigadniOm"& _ 
                "ezeni2017 = ?)) AND ((? = 1 AND BrigadniOmezeni2018 IS NULL) OR (BrigadniOmezeni"& _ 
                "2018 = ?)) AND ((? = 1 AND BrigadniOmezeni2019 IS NULL) OR (BrigadniOmezeni2019 "& _ 
                "= ?)) AND ((? = 1 AND BrigadniOmezeni2020 IS NULL) OR (BrigadniOmezeni2020 = ?))"& _ 
                " AND ((? = 1 AND Email IS NULL) OR (Email = ?)) AND ((? = 1 AND Telefon IS NULL)"& _ 
                " OR (Telefon = ?)) AND ((? = 1 AND Ulice IS NULL) OR (Ulice = ?)) AND ((? = 1 AN"& _ 
                "D CP IS NULL) OR (CP = ?)) AND ((? = 1 AND Mesto IS NULL) OR (Mesto = ?)) AND (("& _ 
                "? = 1 AND PSC IS NULL) OR (PSC = ?)) AND ((? = 1 AND PlatceBrigad IS NULL) OR (P"& _ 
                "latceBrigad = ?)) AND ((? = 1 AND Zena IS NULL) OR (Zena = ?)) AND ((? = 1 AND Z"& _ 
                "nacka IS NULL) OR (Znacka = ?)) AND ((? = 1 AND ListekVydal IS NULL) OR (ListekV"& _ 
                "ydal = ?)) AND ((? = 1 AND ListekCislo IS NULL) OR (ListekCislo = ?)) AND ((? = "& _ 
                "1 AND ListekPlatnost IS NULL) OR (ListekPlatnost = ?)) AND ((? = 1 AND Znamka201"& _ 
                "4 IS NULL) OR (Znamka2014 = ?)) AND ((? = 1 AND Znamka2015 IS NULL) OR (Znamka20"& _ 
                "15 = ?)) AND ((? = 1 AND Znamka2016 IS NULL) OR (Znamka2016 = ?)) AND ((? = 1 AN"& _ 
                "D Znamka2017 IS NULL) OR (Znamka2017 = ?)) AND ((? = 1 AND Znamka2018 IS NULL) O"& _ 
                "R (Znamka2018 = ?)) AND ((? = 1 AND Znamka2019 IS NULL) OR (Znamka2019 = ?)) AND"& _ 
                " ((? = 1 AND Znamka2020 IS NULL) OR (Znamka2020 = ?)) AND ((? = 1 AND Upozorneni"& _ 
                " IS NULL) OR (Upozorneni = ?)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ID", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_Legitimace", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Legitimace", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Legitimace", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Legitimace", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_TitulPred", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TitulPred", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_TitulPred", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TitulPred", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_TitulZa", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TitulZa", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_TitulZa", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TitulZa", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_Jmeno", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Jmeno", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Jmeno", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Jmeno", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_Prijmeni", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Prijmeni", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Prijmeni", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Prijmeni", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_DatumNarozeni", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DatumNarozeni", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_DatumNarozeni", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DatumNarozeni", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_Skupina2014", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Skupina2014", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Skupina2014", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Skupina2014", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_Skupina2015", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Skupina2015", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Skupina2015", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Skupina2015", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_Skupina2016", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Skupina2016", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Skupina2016", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Skupina2016", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_Skupina2017", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Skupina2017", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Skupina2017", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Skupina2017", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_Skupina2018", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Skupina2018", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Skupina2018", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Skupina2018", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_Skupina2019", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Skupina2019", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Skupina2019", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Skupina2019", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_Skupina2020", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Skupina2020", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Skupina2020", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Skupina2020", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_VekovaSkupina2014", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "VekovaSkupina2014", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_VekovaSkupina2014", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "VekovaSkupina2014", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_VekovaSkupina2015", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "VekovaSkupina2015", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_VekovaSkupina2015", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "VekovaSkupina2015", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_VekovaSkupina2016", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "VekovaSkupina2016", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_VekovaSkupina2016", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "VekovaSkupina2016", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_VekovaSkupina2017", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "VekovaSkupina2017", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_VekovaSkupina2017", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "VekovaSkupina2017", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_VekovaSkupina2018", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "VekovaSkupina2018", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_VekovaSkupina2018", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "VekovaSkupina2018", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_VekovaSkupina2019", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "VekovaSkupina2019", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_VekovaSkupina2019", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "VekovaSkupina2019", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_VekovaSkupina2020", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "VekovaSkupina2020", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_VekovaSkupina2020", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "VekovaSkupina2020", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_StavClenstvi2014", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "StavClenstvi2014", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_StavClenstvi2014", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "StavClenstvi2014", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_StavClenstvi2015", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "StavClenstvi2015", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_StavClenstvi2015", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "StavClenstvi2015", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_StavClenstvi2016", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "StavClenstvi2016", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_StavClenstvi2016", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "StavClenstvi2016", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_StavClenstvi2017", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "StavClenstvi2017", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_StavClenstvi2017", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "StavClenstvi2017", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_StavClenstvi2018", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "StavClenstvi2018", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_StavClenstvi2018", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "StavClenstvi2018", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_StavClenstvi2019", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "StavClenstvi2019", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_StavClenstvi2019", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "StavClenstvi2019", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_StavClenstvi2020", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "StavClenstvi2020", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_StavClenstvi2020", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "StavClenstvi2020", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_ClenOdRoku", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ClenOdRoku", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_ClenOdRoku", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ClenOdRoku", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_BrigadniVyuziti", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BrigadniVyuziti", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_BrigadniVyuziti", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BrigadniVyuziti", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_BrigadniOmezeni2014", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BrigadniOmezeni2014", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_BrigadniOmezeni2014", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BrigadniOmezeni2014", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_BrigadniOmezeni2015", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BrigadniOmezeni2015", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_BrigadniOmezeni2015", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BrigadniOmezeni2015", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_BrigadniOmezeni2016", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BrigadniOmezeni2016", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_BrigadniOmezeni2016", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BrigadniOmezeni2016", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_BrigadniOmezeni2017", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BrigadniOmezeni2017", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_BrigadniOmezeni2017", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BrigadniOmezeni2017", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_BrigadniOmezeni2018", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BrigadniOmezeni2018", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_BrigadniOmezeni2018", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BrigadniOmezeni2018", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_BrigadniOmezeni2019", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BrigadniOmezeni2019", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_BrigadniOmezeni2019", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BrigadniOmezeni2019", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_BrigadniOmezeni2020", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BrigadniOmezeni2020", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_BrigadniOmezeni2020", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BrigadniOmezeni2020", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_Email", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Email", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Email", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Email", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_Telefon", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Telefon", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Telefon", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Telefon", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_Ulice", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Ulice", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Ulice", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Ulice", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_CP", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CP", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_CP", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CP", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_Mesto", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Mesto", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Mesto", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Mesto", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_PSC", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "PSC", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_PSC", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "PSC", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_PlatceBrigad", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "PlatceBrigad", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_PlatceBrigad", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "PlatceBrigad", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_Zena", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Zena", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Zena", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Zena", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_Znacka", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Znacka", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Znacka", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Znacka", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_ListekVydal", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ListekVydal", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_ListekVydal", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ListekVydal", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_ListekCislo", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ListekCislo", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_ListekCislo", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ListekCislo", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_ListekPlatnost", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ListekPlatnost", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_ListekPlatnost", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ListekPlatnost", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_Znamka2014", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Znamka2014", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Znamka2014", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Znamka2014", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_Znamka2015", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Znamka2015", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Znamka2015", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Znamka2015", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_Znamka2016", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Znamka2016", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Znamka2016", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Znamka2016", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_Znamka2017", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Znamka2017", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Znamka2017", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Znamka2017", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_Znamka2018", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Znamka2018", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Znamka2018", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Znamka2018", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_Znamka2019", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Znamka2019", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Znamka2019", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Znamka2019", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_Znamka2020", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Znamka2020", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Znamka2020", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Znamka2020", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_Upozorneni", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Upozorneni", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Upozorneni", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Upozorneni", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.InsertCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO Cleni (Legitimace, TitulPred, TitulZa, Jmeno, Prijmeni, DatumNarozeni"& _ 
                ", Skupina2014, Skupina2015, Skupina2016, Skupina2017, Skupina2018, Skupina2019, "& _ 
                "Skupina2020, VekovaSkupina2014, VekovaSkupina2015, VekovaSkupina2016, VekovaSkup"& _ 
                "ina2017, VekovaSkupina2018, VekovaSkupina2019, VekovaSkupina2020, StavClenstvi20"& _ 
                "14, StavClenstvi2015, StavClenstvi2016, StavClenstvi2017, StavClenstvi2018, Stav"& _ 
                "Clenstvi2019, StavClenstvi2020, ClenOdRoku, BrigadniVyuziti, BrigadniOmezeni2014"& _ 
                ", BrigadniOmezeni2015, BrigadniOmezeni2016, BrigadniOmezeni2017, BrigadniOmezeni"& _ 
                "2018, BrigadniOmezeni2019, BrigadniOmezeni2020, Email, Telefon, Ulice, CP, Mesto"& _ 
                ", PSC, PlatceBrigad, Zena, Znacka, ListekVydal, ListekCislo, ListekPlatnost, Zna"& _ 
                "mka2014, Znamka2015, Znamka2016, Znamka2017, Znamka2018, Znamka2019, Znamka2020,"& _ 
                " Upozorneni) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?,"& _ 
                " ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?"& _ 
                ", ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Legitimace", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Legitimace", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TitulPred", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TitulPred", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TitulZa", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TitulZa", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Jmeno", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Jmeno", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Prijmeni", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Prijmeni", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("DatumNarozeni", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DatumNarozeni", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Skupina2014", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Skupina2014", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Skupina2015", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Skupina2015", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Skupina2016", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Skupina2016", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Skupina2017", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Skupina2017", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Skupina2018", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Skupina2018", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Skupina2019", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Skupina2019", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Skupina2020", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Skupina2020", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VekovaSkupina2014", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "VekovaSkupina2014", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VekovaSkupina2015", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "VekovaSkupina2015", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VekovaSkupina2016", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "VekovaSkupina2016", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VekovaSkupina2017", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "VekovaSkupina2017", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VekovaSkupina2018", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "VekovaSkupina2018", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VekovaSkupina2019", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "VekovaSkupina2019", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VekovaSkupina2020", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "VekovaSkupina2020", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("StavClenstvi2014", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "StavClenstvi2014", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("StavClenstvi2015", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "StavClenstvi2015", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("StavClenstvi2016", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "StavClenstvi2016", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("StavClenstvi2017", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "StavClenstvi2017", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("StavClenstvi2018", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "StavClenstvi2018", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("StavClenstvi2019", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "StavClenstvi2019", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("StavClenstvi2020", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "StavClenstvi2020", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ClenOdRoku", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ClenOdRoku", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BrigadniVyuziti", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BrigadniVyuziti", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BrigadniOmezeni2014", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BrigadniOmezeni2014", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BrigadniOmezeni2015", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BrigadniOmezeni2015", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BrigadniOmezeni2016", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BrigadniOmezeni2016", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BrigadniOmezeni2017", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BrigadniOmezeni2017", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BrigadniOmezeni2018", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BrigadniOmezeni2018", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BrigadniOmezeni2019", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BrigadniOmezeni2019", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BrigadniOmezeni2020", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BrigadniOmezeni2020", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Email", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Email", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Telefon", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Telefon", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Ulice", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Ulice", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CP", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CP", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Mesto", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Mesto", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("PSC", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "PSC", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("PlatceBrigad", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "PlatceBrigad", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Zena", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Zena", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Znacka", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Znacka", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ListekVydal", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ListekVydal", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ListekCislo", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ListekCislo", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ListekPlatnost", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ListekPlatnost", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Znamka2014", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Znamka2014", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Znamka2015", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Znamka2015", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Znamka2016", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Znamka2016", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Znamka2017", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Znamka2017", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Znamka2018", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Znamka2018", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Znamka2019", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Znamka2019", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Znamka2020", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Znamka2020", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Upozorneni", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Upozorneni", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE Cleni SET Legitimace = ?, TitulPred = ?, TitulZa = ?, Jmeno = ?, Prijmeni "& _ 
                "= ?, DatumNarozeni = ?, Skupina2014 = ?, Skupina2015 = ?, Skupina2016 = ?, Skupi"& _ 
                "na2017 = ?, Skupina2018 = ?, Skupina2019 = ?, Skupina2020 = ?, VekovaSkupina2014"& _ 
                " = ?, VekovaSkupina2015 = ?, VekovaSkupina2016 = ?, VekovaSkupina2017 = ?, Vekov"& _ 
                "aSkupina2018 = ?, VekovaSkupina2019 = ?, VekovaSkupina2020 = ?, StavClenstvi2014"& _ 
                " = ?, StavClenstvi2015 = ?, StavClenstvi2016 = ?, StavClenstvi2017 = ?, StavClen"& _ 
                "stvi2018 = ?, StavClenstvi2019 = ?, StavClenstvi2020 = ?, ClenOdRoku = ?, Brigad"& _ 
                "niVyuziti = ?, BrigadniOmezeni2014 = ?, BrigadniOmezeni2015 = ?, BrigadniOmezeni"& _ 
                "2016 = ?, BrigadniOmezeni2017 = ?, BrigadniOmezeni2018 = ?, BrigadniOmezeni2019 "& _ 
                "= ?, BrigadniOmezeni2020 = ?, Email = ?, Telefon = ?, Ulice = ?, CP = ?, Mesto ="& _ 
                " ?, PSC = ?, PlatceBrigad = ?, Zena = ?, Znacka = ?, ListekVydal = ?, ListekCisl"& _ 
                "o = ?, ListekPlatnost = ?, Znamka2014 = ?, Znamka2015 = ?, Znamka2016 = ?, Znamk"& _ 
                "a2017 = ?, Znamka2018 = ?, Znamka2019 = ?, Znamka2020 = ?, Upozorneni = ? WHERE "& _ 
                "((ID = ?) AND ((? = 1 AND Legitimace IS NULL) OR (Legitimace = ?)) AND ((? = 1 A"& _ 
                "ND TitulPred IS NULL) OR (TitulPred = ?)) AND ((? = 1 AND TitulZa IS NULL) OR (T"& _ 
                "itulZa = ?)) AND ((? = 1 AND Jmeno IS NULL) OR (Jmeno = ?)) AND ((? = 1 AND Prij"& _ 
                "meni IS NULL) OR (Prijmeni = ?)) AND ((? = 1 AND DatumNarozeni IS NULL) OR (Datu"& _ 
                "mNarozeni = ?)) AND ((? = 1 AND Skupina2014 IS NULL) OR (Skupina2014 = ?)) AND ("& _ 
                "(? = 1 AND Skupina2015 IS NULL) OR (Skupina2015 = ?)) AND ((? = 1 AND Skupina201"& _ 
                "6 IS NULL) OR (Skupina2016 = ?)) AND ((? = 1 AND Skupina2017 IS NULL) OR (Skupin"& _ 
                "a2017 = ?)) AND ((? = 1 AND Skupina2018 IS NULL) OR (Skupina2018 = ?)) AND ((? ="& _ 
                " 1 AND Skupina2019 IS NULL) OR (Skupina2019 = ?)) AND ((? = 1 AND Skupina2020 IS"& _ 
                " NULL) OR (Skupina2020 = ?)) AND ((? = 1 AND VekovaSkupina2014 IS NULL) OR (Veko"& _ 
                "vaSkupina2014 = ?)) AND ((? = 1 AND VekovaSkupina2015 IS NULL) OR (VekovaSkupina"& _ 
                "2015 = ?)) AND ((? = 1 AND VekovaSkupina2016 IS NULL) OR (VekovaSkupina2016 = ?)"& _ 
                ") AND ((? = 1 AND VekovaSkupina2017 IS NULL) OR (VekovaSkupina2017 = ?)) AND ((?"& _ 
                " = 1 AND VekovaSkupina2018 IS NULL) OR (VekovaSkupina2018 = ?)) AND ((? = 1 AND "& _ 
                "VekovaSkupina2019 IS NULL) OR (VekovaSkupina2019 = ?)) AND ((? = 1 AND VekovaSku"& _ 
                "pina2020 IS NULL) OR (VekovaSkupina2020 = ?)) AND ((? = 1 AND StavClenstvi2014 I"& _ 
                "S NULL) OR (StavClenstvi2014 = ?)) AND ((? = 1 AND StavClenstvi2015 IS NULL) OR "& _ 
                "(StavClenstvi2015 = ?)) AND ((? = 1 AND StavClenstvi2016 IS NULL) OR (StavClenst"& _ 
                "vi2016 = ?)) AND ((? = 1 AND StavClenstvi2017 IS NULL) OR (StavClenstvi2017 = ?)"& _ 
                ") AND ((? = 1 AND StavClenstvi2018 IS NULL) OR (StavClenstvi2018 = ?)) AND ((? ="& _ 
                " 1 AND StavClenstvi2019 IS NULL) OR (StavClenstvi2019 = ?)) AND ((? = 1 AND Stav"& _ 
                "Clenstvi2020 IS NULL) OR (StavClenstvi2020 = ?)) AND ((? = 1 AND ClenOdRoku IS N"& _ 
                "ULL) OR (ClenOdRoku = ?)) AND ((? = 1 AND BrigadniVyuziti IS NULL) OR (BrigadniV"& _ 
                "yuziti = ?)) AND ((? = 1 AND BrigadniOmezeni2014 IS NULL) OR (BrigadniOmezeni201"& _ 
                "4 = ?)) AND ((? = 1 AND BrigadniOmezeni2015 IS NULL) OR (BrigadniOmezeni2015 = ?"& _ 
                ")) AND ((? = 1 AND BrigadniOmezeni2016 IS NULL) OR (BrigadniOmezeni2016 = ?)) AN"& _ 
                "D ((? = 1 AND BrigadniOmezeni2017 IS NULL) OR (BrigadniOmezeni2017 = ?)) AND ((?"& _ 
                " = 1 AND BrigadniOmezeni2018 IS NULL) OR (BrigadniOmezeni2018 = ?)) AND ((? = 1 "& _ 
                "AND BrigadniOmezeni2019 IS NULL) OR (BrigadniOmezeni2019 = ?)) AND ((? = 1 AND B"& _ 
                "rigadniOmezeni2020 IS NULL) OR (BrigadniOmezeni2020 = ?)) AND ((? = 1 AND Email "& _ 
                "IS NULL) OR (Email = ?)) AND ((? = 1 AND Telefon IS NULL) OR (Telefon = ?)) AND "& _ 
                "((? = 1 AND Ulice IS NULL) OR (Ulice = ?)) AND ((? = 1 AND CP IS NULL) OR (CP = "& _ 
                "?)) AND ((? = 1 AND Mesto IS NULL) OR (Mesto = ?)) AND ((? = 1 AND PSC IS NULL) "& _ 
                "OR (PSC = ?)) AND ((? = 1 AND PlatceBrigad IS NULL) OR (PlatceBrigad = ?)) AND ("& _ 
                "(? = 1 AND Zena IS NULL) OR (Zena = ?)) AND ((? = 1 AND Znacka IS NULL) OR (Znac"& _ 
                "ka = ?)) AND ((? = 1 AND ListekVydal IS NULL) OR (ListekVydal = ?)) AND ((? = 1 "& _ 
                "AND ListekCislo IS NULL) OR (ListekCislo = ?)) AND ((? = 1 AND ListekPlatnost IS"& _ 
                " NULL) OR (ListekPlatnost = ?)) AND ((? = 1 AND Znamka2014 IS NULL) OR (Znamka20"& _ 
                "14 = ?)) AND ((? = 1 AND Znamka2015 IS NULL) OR (Znamka2015 = ?)) AND ((? = 1 AN"& _ 
                "D Znamka2016 IS NULL) OR (Znamka2016 = ?)) AND ((? = 1 AND Znamka2017 IS NULL) O"& _ 
                "R (Znamka2017 = ?)) AND ((? = 1 AND Znamka2018 IS NULL) OR (Znamka2018 = ?)) AND"& _ 
                " ((? = 1 AND Znamka2019 IS NULL) OR (Znamka2019 = ?)) AND ((? = 1 AND Znamka2020"& _ 
                " IS NULL) OR (Znamka2020 = ?)) AND ((? = 1 AND Upozorneni IS NULL) OR (Upozornen"& _ 
                "i = ?)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Legitimace", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Legitimace", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TitulPred", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TitulPred", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TitulZa", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TitulZa", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Jmeno", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Jmeno", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Prijmeni", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Prijmeni", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("DatumNarozeni", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DatumNarozeni", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Skupina2014", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Skupina2014", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Skupina2015", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Skupina2015", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Skupina2016", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Skupina2016", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Skupina2017", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Skupina2017", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Skupina2018", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Skupina2018", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Skupina2019", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Skupina2019", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Skupina2020", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Skupina2020", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VekovaSkupina2014", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "VekovaSkupina2014", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VekovaSkupina2015", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "VekovaSkupina2015", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VekovaSkupina2016", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "VekovaSkupina2016", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VekovaSkupina2017", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "VekovaSkupina2017", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VekovaSkupina2018", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "VekovaSkupina2018", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VekovaSkupina2019", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "VekovaSkupina2019", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VekovaSkupina2020", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "VekovaSkupina2020", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("StavClenstvi2014", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "StavClenstvi2014", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("StavClenstvi2015", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "StavClenstvi2015", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("StavClenstvi2016", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "StavClenstvi2016", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("StavClenstvi2017", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "StavClenstvi2017", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("StavClenstvi2018", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "StavClenstvi2018", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("StavClenstvi2019", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "StavClenstvi2019", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("StavClenstvi2020", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "StavClenstvi2020", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ClenOdRoku", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ClenOdRoku", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BrigadniVyuziti", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BrigadniVyuziti", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BrigadniOmezeni2014", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BrigadniOmezeni2014", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BrigadniOmezeni2015", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BrigadniOmezeni2015", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BrigadniOmezeni2016", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BrigadniOmezeni2016", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BrigadniOmezeni2017", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BrigadniOmezeni2017", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BrigadniOmezeni2018", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BrigadniOmezeni2018", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BrigadniOmezeni2019", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BrigadniOmezeni2019", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BrigadniOmezeni2020", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BrigadniOmezeni2020", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Email", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Email", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Telefon", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Telefon", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Ulice", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Ulice", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CP", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CP", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Mesto", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Mesto", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("PSC", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "PSC", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("PlatceBrigad", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "PlatceBrigad", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Zena", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Zena", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Znacka", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Znacka", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ListekVydal", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ListekVydal", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ListekCislo", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ListekCislo", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ListekPlatnost", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ListekPlatnost", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Znamka2014", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Znamka2014", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Znamka2015", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Znamka2015", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Znamka2016", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Znamka2016", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Znamka2017", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Znamka2017", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Znamka2018", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Znamka2018", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Znamka2019", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Znamka2019", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Znamka2020", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Znamka2020", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Upozorneni", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Upozorneni", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ID", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_Legitimace", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Legitimace", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Legitimace", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Legitimace", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_TitulPred", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TitulPred", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_TitulPred", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TitulPred", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_TitulZa", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TitulZa", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_TitulZa", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TitulZa", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_Jmeno", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Jmeno", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Jmeno", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Jmeno", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_Prijmeni", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Prijmeni", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Prijmeni", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Prijmeni", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_DatumNarozeni", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DatumNarozeni", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_DatumNarozeni", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DatumNarozeni", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_Skupina2014", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Skupina2014", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Skupina2014", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Skupina2014", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_Skupina2015", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Skupina2015", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Skupina2015", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Skupina2015", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_Skupina2016", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Skupina2016", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Skupina2016", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Skupina2016", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_Skupina2017", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Skupina2017", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Skupina2017", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Skupina2017", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_Skupina2018", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Skupina2018", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Skupina2018", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Skupina2018", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_Skupina2019", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Skupina2019", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Skupina2019", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Skupina2019", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_Skupina2020", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Skupina2020", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Skupina2020", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Skupina2020", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_VekovaSkupina2014", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "VekovaSkupina2014", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_VekovaSkupina2014", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "VekovaSkupina2014", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_VekovaSkupina2015", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "VekovaSkupina2015", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_VekovaSkupina2015", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "VekovaSkupina2015", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_VekovaSkupina2016", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "VekovaSkupina2016", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_VekovaSkupina2016", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "VekovaSkupina2016", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_VekovaSkupina2017", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "VekovaSkupina2017", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_VekovaSkupina2017", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "VekovaSkupina2017", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_VekovaSkupina2018", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "VekovaSkupina2018", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_VekovaSkupina2018", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "VekovaSkupina2018", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_VekovaSkupina2019", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "VekovaSkupina2019", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_VekovaSkupina2019", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "VekovaSkupina2019", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_VekovaSkupina2020", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "VekovaSkupina2020", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_VekovaSkupina2020", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "VekovaSkupina2020", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_StavClenstvi2014", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "StavClenstvi2014", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_StavClenstvi2014", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "StavClenstvi2014", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_StavClenstvi2015", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "StavClenstvi2015", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_StavClenstvi2015", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "StavClenstvi2015", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_StavClenstvi2016", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "StavClenstvi2016", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_StavClenstvi2016", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "StavClenstvi2016", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_StavClenstvi2017", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "StavClenstvi2017", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_StavClenstvi2017", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "StavClenstvi2017", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_StavClenstvi2018", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "StavClenstvi2018", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_StavClenstvi2018", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "StavClenstvi2018", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_StavClenstvi2019", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "StavClenstvi2019", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_StavClenstvi2019", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "StavClenstvi2019", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_StavClenstvi2020", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "StavClenstvi2020", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_StavClenstvi2020", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "StavClenstvi2020", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_ClenOdRoku", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ClenOdRoku", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_ClenOdRoku", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ClenOdRoku", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_BrigadniVyuziti", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BrigadniVyuziti", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_BrigadniVyuziti", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BrigadniVyuziti", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_BrigadniOmezeni2014", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BrigadniOmezeni2014", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_BrigadniOmezeni2014", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BrigadniOmezeni2014", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_BrigadniOmezeni2015", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BrigadniOmezeni2015", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_BrigadniOmezeni2015", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BrigadniOmezeni2015", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_BrigadniOmezeni2016", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BrigadniOmezeni2016", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_BrigadniOmezeni2016", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BrigadniOmezeni2016", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_BrigadniOmezeni2017", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BrigadniOmezeni2017", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_BrigadniOmezeni2017", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BrigadniOmezeni2017", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_BrigadniOmezeni2018", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BrigadniOmezeni2018", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_BrigadniOmezeni2018", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BrigadniOmezeni2018", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_BrigadniOmezeni2019", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BrigadniOmezeni2019", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_BrigadniOmezeni2019", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BrigadniOmezeni2019", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_BrigadniOmezeni2020", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BrigadniOmezeni2020", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_BrigadniOmezeni2020", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BrigadniOmezeni2020", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_Email", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Email", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Email", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Email", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_Telefon", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Telefon", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Telefon", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Telefon", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_Ulice", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Ulice", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Ulice", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Ulice", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_CP", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CP", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_CP", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CP", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_Mesto", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Mesto", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Mesto", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Mesto", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_PSC", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "PSC", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_PSC", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "PSC", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_PlatceBrigad", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "PlatceBrigad", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_PlatceBrigad", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "PlatceBrigad", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_Zena", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Zena", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Zena", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Zena", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_Znacka", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Znacka", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Znacka", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Znacka", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_ListekVydal", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ListekVydal", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_ListekVydal", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ListekVydal", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_ListekCislo", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ListekCislo", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_ListekCislo", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ListekCislo", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_ListekPlatnost", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ListekPlatnost", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_ListekPlatnost", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ListekPlatnost", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_Znamka2014", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Znamka2014", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Znamka2014", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Znamka2014", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_Znamka2015", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Znamka2015", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Znamka2015", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Znamka2015", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_Znamka2016", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Znamka2016", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Znamka2016", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Znamka2016", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_Znamka2017", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Znamka2017", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Znamka2017", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Znamka2017", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_Znamka2018", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Znamka2018", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Znamka2018", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Znamka2018", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_Znamka2019", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Znamka2019", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Znamka2019", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Znamka2019", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_Znamka2020", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Znamka2020", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Znamka2020", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Znamka2020", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_Upozorneni", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Upozorneni", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Upozorneni", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Upozorneni", Global.System.Data.DataRowVersion.Original, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = "PROVIDER=Microsoft.Jet.OLEDB.4.0;Data Source = " & AdresaDatabaze
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT ID, Legitimace, TitulPred, TitulZa, Jmeno, Prijmeni, DatumNarozeni, Skupin"& _ 
                "a2014, Skupina2015, Skupina2016, Skupina2017, Skupina2018, Skupina2019, Skupina2"& _ 
                "020, VekovaSkupina2014, VekovaSkupina2015, VekovaSkupina2016, VekovaSkupina2017,"& _ 
                " VekovaSkupina2018, VekovaSkupina2019, VekovaSkupina2020, StavClenstvi2014, Stav"& _ 
                "Clenstvi2015, StavClenstvi2016, StavClenstvi2017, StavClenstvi2018, StavClenstvi"& _ 
                "2019, StavClenstvi2020, BrigadniVyuziti, BrigadniOmezeni2014, BrigadniOmezeni201"& _ 
                "5, BrigadniOmezeni2016, BrigadniOmezeni2017, BrigadniOmezeni2018, BrigadniOmezen"& _ 
                "i2019, BrigadniOmezeni2020, Email, Telefon, Mesto, PlatceBrigad, Zena, Znacka, L"& _ 
                "istekVydal, ListekCislo, ListekPlatnost, Znamka2014, Znamka2015, Znamka2016, Zna"& _ 
                "mka2017, Znamka2018, Znamka2019, Znamka2020, Ulice, CP, ClenOdRoku, PSC, Upozorn"& _ 
                "eni FROM Cleni"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As KartyClenuDataSet.CleniDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As KartyClenuDataSet.CleniDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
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
