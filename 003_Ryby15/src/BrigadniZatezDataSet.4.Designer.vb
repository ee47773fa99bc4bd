Option Strict Off
Option Explicit On

Partial Public Class BrigadniZatezDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NastaveniRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Zadne2020() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Zadne2020Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zadne2020' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Zadne2020Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Invalida2020() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Invalida2020Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Invalida2020' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Invalida2020Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZTP2020() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.ZTP2020Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZTP2020' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.ZTP2020Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Duchodce2020() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Duchodce2020Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Duchodce2020' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Duchodce2020Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sponzor2020() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Sponzor2020Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sponzor2020' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Sponzor2020Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Funkcionar2020() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Funkcionar2020Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Funkcionar2020' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Funkcionar2020Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Dite2020() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Dite2020Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dite2020' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Dite2020Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Zena2020() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Zena2020Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zena2020' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Zena2020Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DruhPovolenky() As String
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.DruhPovolenkyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DruhPovolenky' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.DruhPovolenkyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableNastaveni.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableNastaveni.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Parametr1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Parametr1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Parametr1' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Parametr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Parametr2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Parametr2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Parametr2' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Parametr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Parametr3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Parametr3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Parametr3' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Parametr3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Parametr4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Parametr4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Parametr4' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Parametr4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Parametr5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Parametr5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Parametr5' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Parametr5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Dorost2014() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Dorost2014Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dorost2014' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Dorost2014Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Dorost2015() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Dorost2015Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dorost2015' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Dorost2015Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Dorost2016() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Dorost2016Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dorost2016' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Dorost2016Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Dorost2017() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Dorost2017Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dorost2017' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Dorost2017Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Dorost2018() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Dorost2018Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dorost2018' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Dorost2018Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Dorost2019() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Dorost2019Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dorost2019' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Dorost2019Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Dorost2020() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Dorost2020Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dorost2020' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Dorost2020Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Osvobozen2014() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Osvobozen2014Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Osvobozen2014' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Osvobozen2014Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Osvobozen2015() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Osvobozen2015Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Osvobozen2015' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Osvobozen2015Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Osvobozen2016() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Osvobozen2016Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Osvobozen2016' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Osvobozen2016Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Osvobozen2017() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Osvobozen2017Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Osvobozen2017' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Osvobozen2017Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Osvobozen2018() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Osvobozen2018Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Osvobozen2018' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Osvobozen2018Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Osvobozen2019() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Osvobozen2019Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Osvobozen2019' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Osvobozen2019Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Osvobozen2020() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Osvobozen2020Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Osvobozen2020' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Osvobozen2020Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZadne2014Null() As Boolean
            Return Me.IsNull(Me.tableNastaveni.Zadne2014Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZadne2014Null()
            Me(Me.tableNastaveni.Zadne2014Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInvalida2014Null() As Boolean
            Return Me.IsNull(Me.tableNastaveni.Invalida2014Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInvalida2014Null()
            Me(Me.tableNastaveni.Invalida2014Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZTP2014Null() As Boolean
            Return Me.IsNull(Me.tableNastaveni.ZTP2014Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZTP2014Null()
            Me(Me.tableNastaveni.ZTP2014Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDuchodce2014Null() As Boolean
            Return Me.IsNull(Me.tableNastaveni.Duchodce2014Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDuchodce2014Null()
            Me(Me.tableNastaveni.Duchodce2014Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSponzor2014Null() As Boolean
            Return Me.IsNull(Me.tableNastaveni.Sponzor2014Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSponzor2014Null()
            Me(Me.tableNastaveni.Sponzor2014Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFunkcionar2014Null() As Boolean
            Return Me.IsNull(Me.tableNastaveni.Funkcionar2014Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFunkcionar2014Null()
            Me(Me.tableNastaveni.Funkcionar2014Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDite2014Null() As Boolean
            Return Me.IsNull(Me.tableNastaveni.Dite2014Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDite2014Null()
            Me(Me.tableNastaveni.Dite2014Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZena2014Null() As Boolean
            Return Me.IsNull(Me.tableNastaveni.Zena2014Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZena2014Null()
            Me(Me.tableNastaveni.Zena2014Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZadne2015Null() As Boolean
            Return Me.IsNull(Me.tableNastaveni.Zadne2015Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZadne2015Null()
            Me(Me.tableNastaveni.Zadne2015Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInvalida2015Null() As Boolean
            Return Me.IsNull(Me.tableNastaveni.Invalida2015Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInvalida2015Null()
            Me(Me.tableNastaveni.Invalida2015Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZTP2015Null() As Boolean
            Return Me.IsNull(Me.tableNastaveni.ZTP2015Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZTP2015Null()
            Me(Me.tableNastaveni.ZTP2015Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDuchodce2015Null() As Boolean
            Return Me.IsNull(Me.tableNastaveni.Duchodce2015Column)
        End Function
        
    End Class
    
End Class
