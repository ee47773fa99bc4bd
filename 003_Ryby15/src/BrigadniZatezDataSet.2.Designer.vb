Partial Public Class BrigadniZatezDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NastaveniDataTable
        Inherits Global.System.Data.TypedTableBase(Of NastaveniRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnZadne2014 = New Global.System.Data.DataColumn("Zadne2014", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZadne2014)
            Me.columnInvalida2014 = New Global.System.Data.DataColumn("Invalida2014", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvalida2014)
            Me.columnZTP2014 = New Global.System.Data.DataColumn("ZTP2014", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZTP2014)
            Me.columnDuchodce2014 = New Global.System.Data.DataColumn("Duchodce2014", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDuchodce2014)
            Me.columnSponzor2014 = New Global.System.Data.DataColumn("Sponzor2014", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSponzor2014)
            Me.columnFunkcionar2014 = New Global.System.Data.DataColumn("Funkcionar2014", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFunkcionar2014)
            Me.columnDite2014 = New Global.System.Data.DataColumn("Dite2014", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDite2014)
            Me.columnZena2014 = New Global.System.Data.DataColumn("Zena2014", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZena2014)
            Me.columnZadne2015 = New Global.System.Data.DataColumn("Zadne2015", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZadne2015)
            Me.columnInvalida2015 = New Global.System.Data.DataColumn("Invalida2015", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvalida2015)
            Me.columnZTP2015 = New Global.System.Data.DataColumn("ZTP2015", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZTP2015)
            Me.columnDuchodce2015 = New Global.System.Data.DataColumn("Duchodce2015", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDuchodce2015)
            Me.columnSponzor2015 = New Global.System.Data.DataColumn("Sponzor2015", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSponzor2015)
            Me.columnFunkcionar2015 = New Global.System.Data.DataColumn("Funkcionar2015", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFunkcionar2015)
            Me.columnDite2015 = New Global.System.Data.DataColumn("Dite2015", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDite2015)
            Me.columnZena2015 = New Global.System.Data.DataColumn("Zena2015", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZena2015)
            Me.columnZadne2016 = New Global.System.Data.DataColumn("Zadne2016", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZadne2016)
            Me.columnInvalida2016 = New Global.System.Data.DataColumn("Invalida2016", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvalida2016)
            Me.columnZTP2016 = New Global.System.Data.DataColumn("ZTP2016", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZTP2016)
            Me.columnDuchodce2016 = New Global.System.Data.DataColumn("Duchodce2016", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDuchodce2016)
            Me.columnSponzor2016 = New Global.System.Data.DataColumn("Sponzor2016", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSponzor2016)
            Me.columnFunkcionar2016 = New Global.System.Data.DataColumn("Funkcionar2016", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFunkcionar2016)
            Me.columnDite2016 = New Global.System.Data.DataColumn("Dite2016", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDite2016)
            Me.columnZena2016 = New Global.System.Data.DataColumn("Zena2016", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZena2016)
            Me.columnZadne2017 = New Global.System.Data.DataColumn("Zadne2017", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZadne2017)
            Me.columnInvalida2017 = New Global.System.Data.DataColumn("Invalida2017", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvalida2017)
            Me.columnZTP2017 = New Global.System.Data.DataColumn("ZTP2017", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZTP2017)
            Me.columnDuchodce2017 = New Global.System.Data.DataColumn("Duchodce2017", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDuchodce2017)
            Me.columnSponzor2017 = New Global.System.Data.DataColumn("Sponzor2017", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSponzor2017)
            Me.columnFunkcionar2017 = New Global.System.Data.DataColumn("Funkcionar2017", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFunkcionar2017)
            Me.columnDite2017 = New Global.System.Data.DataColumn("Dite2017", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDite2017)
            Me.columnZena2017 = New Global.System.Data.DataColumn("Zena2017", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZena2017)
            Me.columnZadne2018 = New Global.System.Data.DataColumn("Zadne2018", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZadne2018)
            Me.columnInvalida2018 = New Global.System.Data.DataColumn("Invalida2018", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvalida2018)
            Me.columnZTP2018 = New Global.System.Data.DataColumn("ZTP2018", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZTP2018)
            Me.columnDuchodce2018 = New Global.System.Data.DataColumn("Duchodce2018", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDuchodce2018)
            Me.columnSponzor2018 = New Global.System.Data.DataColumn("Sponzor2018", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSponzor2018)
            Me.columnFunkcionar2018 = New Global.System.Data.DataColumn("Funkcionar2018", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFunkcionar2018)
            Me.columnDite2018 = New Global.System.Data.DataColumn("Dite2018", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDite2018)
            Me.columnZena2018 = New Global.System.Data.DataColumn("Zena2018", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZena2018)
            Me.columnZadne2019 = New Global.System.Data.DataColumn("Zadne2019", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZadne2019)
            Me.columnInvalida2019 = New Global.System.Data.DataColumn("Invalida2019", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvalida2019)
            Me.columnZTP2019 = New Global.System.Data.DataColumn("ZTP2019", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZTP2019)
            Me.columnDuchodce2019 = New Global.System.Data.DataColumn("Duchodce2019", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDuchodce2019)
            Me.columnSponzor2019 = New Global.System.Data.DataColumn("Sponzor2019", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSponzor2019)
            Me.columnFunkcionar2019 = New Global.System.Data.DataColumn("Funkcionar2019", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFunkcionar2019)
            Me.columnDite2019 = New Global.System.Data.DataColumn("Dite2019", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDite2019)
            Me.columnZena2019 = New Global.System.Data.DataColumn("Zena2019", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZena2019)
            Me.columnZadne2020 = New Global.System.Data.DataColumn("Zadne2020", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZadne2020)
            Me.columnInvalida2020 = New Global.System.Data.DataColumn("Invalida2020", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvalida2020)
            Me.columnZTP2020 = New Global.System.Data.DataColumn("ZTP2020", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZTP2020)
            Me.columnDuchodce2020 = New Global.System.Data.DataColumn("Duchodce2020", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDuchodce2020)
            Me.columnSponzor2020 = New Global.System.Data.DataColumn("Sponzor2020", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSponzor2020)
            Me.columnFunkcionar2020 = New Global.System.Data.DataColumn("Funkcionar2020", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFunkcionar2020)
            Me.columnDite2020 = New Global.System.Data.DataColumn("Dite2020", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDite2020)
            Me.columnZena2020 = New Global.System.Data.DataColumn("Zena2020", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZena2020)
            Me.columnDruhPovolenky = New Global.System.Data.DataColumn("DruhPovolenky", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDruhPovolenky)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnParametr1 = New Global.System.Data.DataColumn("Parametr1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParametr1)
            Me.columnParametr2 = New Global.System.Data.DataColumn("Parametr2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParametr2)
            Me.columnParametr3 = New Global.System.Data.DataColumn("Parametr3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParametr3)
            Me.columnParametr4 = New Global.System.Data.DataColumn("Parametr4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParametr4)
            Me.columnParametr5 = New Global.System.Data.DataColumn("Parametr5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParametr5)
            Me.columnDorost2014 = New Global.System.Data.DataColumn("Dorost2014", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDorost2014)
            Me.columnDorost2015 = New Global.System.Data.DataColumn("Dorost2015", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDorost2015)
            Me.columnDorost2016 = New Global.System.Data.DataColumn("Dorost2016", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDorost2016)
            Me.columnDorost2017 = New Global.System.Data.DataColumn("Dorost2017", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDorost2017)
            Me.columnDorost2018 = New Global.System.Data.DataColumn("Dorost2018", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDorost2018)
            Me.columnDorost2019 = New Global.System.Data.DataColumn("Dorost2019", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDorost2019)
            Me.columnDorost2020 = New Global.System.Data.DataColumn("Dorost2020", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDorost2020)
            Me.columnOsvobozen2014 = New Global.System.Data.DataColumn("Osvobozen2014", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOsvobozen2014)
            Me.columnOsvobozen2015 = New Global.System.Data.DataColumn("Osvobozen2015", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOsvobozen2015)
            Me.columnOsvobozen2016 = New Global.System.Data.DataColumn("Osvobozen2016", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOsvobozen2016)
            Me.columnOsvobozen2017 = New Global.System.Data.DataColumn("Osvobozen2017", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOsvobozen2017)
            Me.columnOsvobozen2018 = New Global.System.Data.DataColumn("Osvobozen2018", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOsvobozen2018)
            Me.columnOsvobozen2019 = New Global.System.Data.DataColumn("Osvobozen2019", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOsvobozen2019)
            Me.columnOsvobozen2020 = New Global.System.Data.DataColumn("Osvobozen2020", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOsvobozen2020)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnDruhPovolenky.MaxLength = 12
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewNastaveniRow() As NastaveniRow
            Return CType(Me.NewRow,NastaveniRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NastaveniRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NastaveniRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent NastaveniRowChanged(Me, New NastaveniRowChangeEvent(CType(e.Row,NastaveniRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent NastaveniRowChanging(Me, New NastaveniRowChangeEvent(CType(e.Row,NastaveniRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent NastaveniRowDeleted(Me, New NastaveniRowChangeEvent(CType(e.Row,NastaveniRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent NastaveniRowDeleting(Me, New NastaveniRowChangeEvent(CType(e.Row,NastaveniRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveNastaveniRow(ByVal row As NastaveniRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As BrigadniZatezDataSet = New BrigadniZatezDataSet()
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
            attribute2.FixedValue = "NastaveniDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class NastaveniRow
        Inherits Global.System.Data.DataRow
        
        Private tableNastaveni As NastaveniDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNastaveni = CType(Me.Table,NastaveniDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Zadne2014 As Short
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Zadne2014Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zadne2014' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Zadne2014Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Invalida2014 As Short
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Invalida2014Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Invalida2014' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Invalida2014Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZTP2014 As Short
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.ZTP2014Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZTP2014' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.ZTP2014Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Duchodce2014 As Short
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Duchodce2014Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Duchodce2014' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Duchodce2014Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sponzor2014 As Short
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Sponzor2014Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sponzor2014' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Sponzor2014Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Funkcionar2014 As Short
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Funkcionar2014Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Funkcionar2014' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Funkcionar2014Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Dite2014 As Short
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Dite2014Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dite2014' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Dite2014Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Zena2014 As Short
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Zena2014Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zena2014' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Zena2014Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Zadne2015 As Short
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Zadne2015Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zadne2015' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Zadne2015Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Invalida2015 As Short
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Invalida2015Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Invalida2015' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Invalida2015Column) = value
            End Set
        End Property
        
    End Class
    
End Class
