Partial Public Class BrigadniZatezDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NastaveniDataTable
        Inherits Global.System.Data.TypedTableBase(Of NastaveniRow)
        
        Private columnZadne2014 As Global.System.Data.DataColumn
        
        Private columnInvalida2014 As Global.System.Data.DataColumn
        
        Private columnZTP2014 As Global.System.Data.DataColumn
        
        Private columnDuchodce2014 As Global.System.Data.DataColumn
        
        Private columnSponzor2014 As Global.System.Data.DataColumn
        
        Private columnFunkcionar2014 As Global.System.Data.DataColumn
        
        Private columnDite2014 As Global.System.Data.DataColumn
        
        Private columnZena2014 As Global.System.Data.DataColumn
        
        Private columnZadne2015 As Global.System.Data.DataColumn
        
        Private columnInvalida2015 As Global.System.Data.DataColumn
        
        Private columnZTP2015 As Global.System.Data.DataColumn
        
        Private columnDuchodce2015 As Global.System.Data.DataColumn
        
        Private columnSponzor2015 As Global.System.Data.DataColumn
        
        Private columnFunkcionar2015 As Global.System.Data.DataColumn
        
        Private columnDite2015 As Global.System.Data.DataColumn
        
        Private columnZena2015 As Global.System.Data.DataColumn
        
        Private columnZadne2016 As Global.System.Data.DataColumn
        
        Private columnInvalida2016 As Global.System.Data.DataColumn
        
        Private columnZTP2016 As Global.System.Data.DataColumn
        
        Private columnDuchodce2016 As Global.System.Data.DataColumn
        
        Private columnSponzor2016 As Global.System.Data.DataColumn
        
        Private columnFunkcionar2016 As Global.System.Data.DataColumn
        
        Private columnDite2016 As Global.System.Data.DataColumn
        
        Private columnZena2016 As Global.System.Data.DataColumn
        
        Private columnZadne2017 As Global.System.Data.DataColumn
        
        Private columnInvalida2017 As Global.System.Data.DataColumn
        
        Private columnZTP2017 As Global.System.Data.DataColumn
        
        Private columnDuchodce2017 As Global.System.Data.DataColumn
        
        Private columnSponzor2017 As Global.System.Data.DataColumn
        
        Private columnFunkcionar2017 As Global.System.Data.DataColumn
        
        Private columnDite2017 As Global.System.Data.DataColumn
        
        Private columnZena2017 As Global.System.Data.DataColumn
        
        Private columnZadne2018 As Global.System.Data.DataColumn
        
        Private columnInvalida2018 As Global.System.Data.DataColumn
        
        Private columnZTP2018 As Global.System.Data.DataColumn
        
        Private columnDuchodce2018 As Global.System.Data.DataColumn
        
        Private columnSponzor2018 As Global.System.Data.DataColumn
        
        Private columnFunkcionar2018 As Global.System.Data.DataColumn
        
        Private columnDite2018 As Global.System.Data.DataColumn
        
        Private columnZena2018 As Global.System.Data.DataColumn
        
        Private columnZadne2019 As Global.System.Data.DataColumn
        
        Private columnInvalida2019 As Global.System.Data.DataColumn
        
        Private columnZTP2019 As Global.System.Data.DataColumn
        
        Private columnDuchodce2019 As Global.System.Data.DataColumn
        
        Private columnSponzor2019 As Global.System.Data.DataColumn
        
        Private columnFunkcionar2019 As Global.System.Data.DataColumn
        
        Private columnDite2019 As Global.System.Data.DataColumn
        
        Private columnZena2019 As Global.System.Data.DataColumn
        
        Private columnZadne2020 As Global.System.Data.DataColumn
        
        Private columnInvalida2020 As Global.System.Data.DataColumn
        
        Private columnZTP2020 As Global.System.Data.DataColumn
        
        Private columnDuchodce2020 As Global.System.Data.DataColumn
        
        Private columnSponzor2020 As Global.System.Data.DataColumn
        
        Private columnFunkcionar2020 As Global.System.Data.DataColumn
        
        Private columnDite2020 As Global.System.Data.DataColumn
        
        Private columnZena2020 As Global.System.Data.DataColumn
        
        Private columnDruhPovolenky As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnParametr1 As Global.System.Data.DataColumn
        
        Private columnParametr2 As Global.System.Data.DataColumn
        
        Private columnParametr3 As Global.System.Data.DataColumn
        
        Private columnParametr4 As Global.System.Data.DataColumn
        
        Private columnParametr5 As Global.System.Data.DataColumn
        
        Private columnDorost2014 As Global.System.Data.DataColumn
        
        Private columnDorost2015 As Global.System.Data.DataColumn
        
        Private columnDorost2016 As Global.System.Data.DataColumn
        
        Private columnDorost2017 As Global.System.Data.DataColumn
        
        Private columnDorost2018 As Global.System.Data.DataColumn
        
        Private columnDorost2019 As Global.System.Data.DataColumn
        
        Private columnDorost2020 As Global.System.Data.DataColumn
        
        Private columnOsvobozen2014 As Global.System.Data.DataColumn
        
        Private columnOsvobozen2015 As Global.System.Data.DataColumn
        
        Private columnOsvobozen2016 As Global.System.Data.DataColumn
        
        Private columnOsvobozen2017 As Global.System.Data.DataColumn
        
        Private columnOsvobozen2018 As Global.System.Data.DataColumn
        
        Private columnOsvobozen2019 As Global.System.Data.DataColumn
        
        Private columnOsvobozen2020 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sponzor2019Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSponzor2019
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Funkcionar2019Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFunkcionar2019
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Dite2019Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDite2019
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Zena2019Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnZena2019
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Zadne2020Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnZadne2020
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Invalida2020Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvalida2020
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZTP2020Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnZTP2020
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Duchodce2020Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDuchodce2020
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sponzor2020Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSponzor2020
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Funkcionar2020Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFunkcionar2020
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Dite2020Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDite2020
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Zena2020Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnZena2020
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DruhPovolenkyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDruhPovolenky
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Parametr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnParametr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Parametr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnParametr2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Parametr3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnParametr3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Parametr4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnParametr4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Parametr5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnParametr5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Dorost2014Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDorost2014
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Dorost2015Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDorost2015
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Dorost2016Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDorost2016
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Dorost2017Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDorost2017
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Dorost2018Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDorost2018
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Dorost2019Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDorost2019
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Dorost2020Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDorost2020
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Osvobozen2014Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOsvobozen2014
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Osvobozen2015Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOsvobozen2015
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Osvobozen2016Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOsvobozen2016
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Osvobozen2017Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOsvobozen2017
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Osvobozen2018Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOsvobozen2018
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Osvobozen2019Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOsvobozen2019
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Osvobozen2020Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOsvobozen2020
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As NastaveniRow
            Get
                Return CType(Me.Rows(index),NastaveniRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event NastaveniRowChanging As NastaveniRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event NastaveniRowChanged As NastaveniRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event NastaveniRowDeleting As NastaveniRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event NastaveniRowDeleted As NastaveniRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddNastaveniRow(ByVal row As NastaveniRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddNastaveniRow( _
                    ByVal Zadne2014 As Short,  _
                    ByVal Invalida2014 As Short,  _
                    ByVal ZTP2014 As Short,  _
                    ByVal Duchodce2014 As Short,  _
                    ByVal Sponzor2014 As Short,  _
                    ByVal Funkcionar2014 As Short,  _
                    ByVal Dite2014 As Short,  _
                    ByVal Zena2014 As Short,  _
                    ByVal Zadne2015 As Short,  _
                    ByVal Invalida2015 As Short,  _
                    ByVal ZTP2015 As Short,  _
                    ByVal Duchodce2015 As Short,  _
                    ByVal Sponzor2015 As Short,  _
                    ByVal Funkcionar2015 As Short,  _
                    ByVal Dite2015 As Short,  _
                    ByVal Zena2015 As Short,  _
                    ByVal Zadne2016 As Short,  _
                    ByVal Invalida2016 As Short,  _
                    ByVal ZTP2016 As Short,  _
                    ByVal Duchodce2016 As Short,  _
                    ByVal Sponzor2016 As Short,  _
                    ByVal Funkcionar2016 As Short,  _
                    ByVal Dite2016 As Short,  _
                    ByVal Zena2016 As Short,  _
                    ByVal Zadne2017 As Short,  _
                    ByVal Invalida2017 As Short,  _
                    ByVal ZTP2017 As Short,  _
                    ByVal Duchodce2017 As Short,  _
                    ByVal Sponzor2017 As Short,  _
                    ByVal Funkcionar2017 As Short,  _
                    ByVal Dite2017 As Short,  _
                    ByVal Zena2017 As Short,  _
                    ByVal Zadne2018 As Short,  _
                    ByVal Invalida2018 As Short,  _
                    ByVal ZTP2018 As Short,  _
                    ByVal Duchodce2018 As Short,  _
                    ByVal Sponzor2018 As Short,  _
                    ByVal Funkcionar2018 As Short,  _
                    ByVal Dite2018 As Short,  _
                    ByVal Zena2018 As Short,  _
                    ByVal Zadne2019 As Short,  _
                    ByVal Invalida2019 As Short,  _
                    ByVal ZTP2019 As Short,  _
                    ByVal Duchodce2019 As Short,  _
                    ByVal Sponzor2019 As Short,  _
                    ByVal Funkcionar2019 As Short,  _
                    ByVal Dite2019 As Short,  _
                    ByVal Zena2019 As Short,  _
                    ByVal Zadne2020 As Short,  _
                    ByVal Invalida2020 As Short,  _
                    ByVal ZTP2020 As Short,  _
                    ByVal Duchodce2020 As Short,  _
                    ByVal Sponzor2020 As Short,  _
                    ByVal Funkcionar2020 As Short,  _
                    ByVal Dite2020 As Short,  _
                    ByVal Zena2020 As Short,  _
                    ByVal DruhPovolenky As String,  _
                    ByVal Parametr1 As Boolean,  _
                    ByVal Parametr2 As Boolean,  _
                    ByVal Parametr3 As Boolean,  _
                    ByVal Parametr4 As Boolean,  _
                    ByVal Parametr5 As Boolean,  _
                    ByVal Dorost2014 As Integer,  _
                    ByVal Dorost2015 As Integer,  _
                    ByVal Dorost2016 As Integer,  _
                    ByVal Dorost2017 As Integer,  _
                    ByVal Dorost2018 As Integer,  _
                    ByVal Dorost2019 As Integer,  _
                    ByVal Dorost2020 As Integer,  _
                    ByVal Osvobozen2014 As Integer,  _
                    ByVal Osvobozen2015 As Integer,  _
                    ByVal Osvobozen2016 As Integer,  _
                    ByVal Osvobozen2017 As Integer,  _
                    ByVal Osvobozen2018 As Integer,  _
                    ByVal Osvobozen2019 As Integer,  _
                    ByVal Osvobozen2020 As Integer) As NastaveniRow
            Dim rowNastaveniRow As NastaveniRow = CType(Me.NewRow,NastaveniRow)
            Dim columnValuesArray() As Object = New Object() {Zadne2014, Invalida2014, ZTP2014, Duchodce2014, Sponzor2014, Funkcionar2014, Dite2014, Zena2014, Zadne2015, Invalida2015, ZTP2015, Duchodce2015, Sponzor2015, Funkcionar2015, Dite2015, Zena2015, Zadne2016, Invalida2016, ZTP2016, Duchodce2016, Sponzor2016, Funkcionar2016, Dite2016, Zena2016, Zadne2017, Invalida2017, ZTP2017, Duchodce2017, Sponzor2017, Funkcionar2017, Dite2017, Zena2017, Zadne2018, Invalida2018, ZTP2018, Duchodce2018, Sponzor2018, Funkcionar2018, Dite2018, Zena2018, Zadne2019, Invalida2019, ZTP2019, Duchodce2019, Sponzor2019, Funkcionar2019, Dite2019, Zena2019, Zadne2020, Invalida2020, ZTP2020, Duchodce2020, Sponzor2020, Funkcionar2020, Dite2020, Zena2020, DruhPovolenky, Nothing, Parametr1, Parametr2, Parametr3, Parametr4, Parametr5, Dorost2014, Dorost2015, Dorost2016, Dorost2017, Dorost2018, Dorost2019, Dorost2020, Osvobozen2014, Osvobozen2015, Osvobozen2016, Osvobozen2017, Osvobozen2018, Osvobozen2019, Osvobozen2020}
            rowNastaveniRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNastaveniRow)
            Return rowNastaveniRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As NastaveniRow
            Return CType(Me.Rows.Find(New Object() {ID}),NastaveniRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As NastaveniDataTable = CType(MyBase.Clone,NastaveniDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NastaveniDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnZadne2014 = MyBase.Columns("Zadne2014")
            Me.columnInvalida2014 = MyBase.Columns("Invalida2014")
            Me.columnZTP2014 = MyBase.Columns("ZTP2014")
            Me.columnDuchodce2014 = MyBase.Columns("Duchodce2014")
            Me.columnSponzor2014 = MyBase.Columns("Sponzor2014")
            Me.columnFunkcionar2014 = MyBase.Columns("Funkcionar2014")
            Me.columnDite2014 = MyBase.Columns("Dite2014")
            Me.columnZena2014 = MyBase.Columns("Zena2014")
            Me.columnZadne2015 = MyBase.Columns("Zadne2015")
            Me.columnInvalida2015 = MyBase.Columns("Invalida2015")
            Me.columnZTP2015 = MyBase.Columns("ZTP2015")
            Me.columnDuchodce2015 = MyBase.Columns("Duchodce2015")
            Me.columnSponzor2015 = MyBase.Columns("Sponzor2015")
            Me.columnFunkcionar2015 = MyBase.Columns("Funkcionar2015")
            Me.columnDite2015 = MyBase.Columns("Dite2015")
            Me.columnZena2015 = MyBase.Columns("Zena2015")
            Me.columnZadne2016 = MyBase.Columns("Zadne2016")
            Me.columnInvalida2016 = MyBase.Columns("Invalida2016")
            Me.columnZTP2016 = MyBase.Columns("ZTP2016")
            Me.columnDuchodce2016 = MyBase.Columns("Duchodce2016")
            Me.columnSponzor2016 = MyBase.Columns("Sponzor2016")
            Me.columnFunkcionar2016 = MyBase.Columns("Funkcionar2016")
            Me.columnDite2016 = MyBase.Columns("Dite2016")
            Me.columnZena2016 = MyBase.Columns("Zena2016")
            Me.columnZadne2017 = MyBase.Columns("Zadne2017")
            Me.columnInvalida2017 = MyBase.Columns("Invalida2017")
            Me.columnZTP2017 = MyBase.Columns("ZTP2017")
            Me.columnDuchodce2017 = MyBase.Columns("Duchodce2017")
            Me.columnSponzor2017 = MyBase.Columns("Sponzor2017")
            Me.columnFunkcionar2017 = MyBase.Columns("Funkcionar2017")
            Me.columnDite2017 = MyBase.Columns("Dite2017")
            Me.columnZena2017 = MyBase.Columns("Zena2017")
            Me.columnZadne2018 = MyBase.Columns("Zadne2018")
            Me.columnInvalida2018 = MyBase.Columns("Invalida2018")
            Me.columnZTP2018 = MyBase.Columns("ZTP2018")
            Me.columnDuchodce2018 = MyBase.Columns("Duchodce2018")
            Me.columnSponzor2018 = MyBase.Columns("Sponzor2018")
            Me.columnFunkcionar2018 = MyBase.Columns("Funkcionar2018")
            Me.columnDite2018 = MyBase.Columns("Dite2018")
            Me.columnZena2018 = MyBase.Columns("Zena2018")
            Me.columnZadne2019 = MyBase.Columns("Zadne2019")
            Me.columnInvalida2019 = MyBase.Columns("Invalida2019")
            Me.columnZTP2019 = MyBase.Columns("ZTP2019")
            Me.columnDuchodce2019 = MyBase.Columns("Duchodce2019")
            Me.columnSponzor2019 = MyBase.Columns("Sponzor2019")
            Me.columnFunkcionar2019 = MyBase.Columns("Funkcionar2019")
            Me.columnDite2019 = MyBase.Columns("Dite2019")
            Me.columnZena2019 = MyBase.Columns("Zena2019")
            Me.columnZadne2020 = MyBase.Columns("Zadne2020")
            Me.columnInvalida2020 = MyBase.Columns("Invalida2020")
            Me.columnZTP2020 = MyBase.Columns("ZTP2020")
            Me.columnDuchodce2020 = MyBase.Columns("Duchodce2020")
            Me.columnSponzor2020 = MyBase.Columns("Sponzor2020")
            Me.columnFunkcionar2020 = MyBase.Columns("Funkcionar2020")
            Me.columnDite2020 = MyBase.Columns("Dite2020")
            Me.columnZena2020 = MyBase.Columns("Zena2020")
            Me.columnDruhPovolenky = MyBase.Columns("DruhPovolenky")
            Me.columnID = MyBase.Columns("ID")
            Me.columnParametr1 = MyBase.Columns("Parametr1")
            Me.columnParametr2 = MyBase.Columns("Parametr2")
            Me.columnParametr3 = MyBase.Columns("Parametr3")
            Me.columnParametr4 = MyBase.Columns("Parametr4")
            Me.columnParametr5 = MyBase.Columns("Parametr5")
            Me.columnDorost2014 = MyBase.Columns("Dorost2014")
            Me.columnDorost2015 = MyBase.Columns("Dorost2015")
            Me.columnDorost2016 = MyBase.Columns("Dorost2016")
            Me.columnDorost2017 = MyBase.Columns("Dorost2017")
            Me.columnDorost2018 = MyBase.Columns("Dorost2018")
            Me.columnDorost2019 = MyBase.Columns("Dorost2019")
            Me.columnDorost2020 = MyBase.Columns("Dorost2020")
            Me.columnOsvobozen2014 = MyBase.Columns("Osvobozen2014")
            Me.columnOsvobozen2015 = MyBase.Columns("Osvobozen2015")
            Me.columnOsvobozen2016 = MyBase.Columns("Osvobozen2016")
            Me.columnOsvobozen2017 = MyBase.Columns("Osvobozen2017")
            Me.columnOsvobozen2018 = MyBase.Columns("Osvobozen2018")
            Me.columnOsvobozen2019 = MyBase.Columns("Osvobozen2019")
            Me.columnOsvobozen2020 = MyBase.Columns("Osvobozen2020")
        End Sub
        
    End Class
    
End Class
