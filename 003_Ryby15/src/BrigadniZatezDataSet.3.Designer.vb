Partial Public Class BrigadniZatezDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NastaveniRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZTP2015() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.ZTP2015Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZTP2015' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.ZTP2015Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Duchodce2015() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Duchodce2015Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Duchodce2015' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Duchodce2015Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sponzor2015() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Sponzor2015Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sponzor2015' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Sponzor2015Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Funkcionar2015() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Funkcionar2015Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Funkcionar2015' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Funkcionar2015Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Dite2015() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Dite2015Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dite2015' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Dite2015Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Zena2015() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Zena2015Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zena2015' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Zena2015Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Zadne2016() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Zadne2016Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zadne2016' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Zadne2016Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Invalida2016() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Invalida2016Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Invalida2016' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Invalida2016Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZTP2016() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.ZTP2016Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZTP2016' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.ZTP2016Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Duchodce2016() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Duchodce2016Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Duchodce2016' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Duchodce2016Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sponzor2016() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Sponzor2016Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sponzor2016' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Sponzor2016Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Funkcionar2016() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Funkcionar2016Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Funkcionar2016' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Funkcionar2016Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Dite2016() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Dite2016Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dite2016' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Dite2016Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Zena2016() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Zena2016Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zena2016' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Zena2016Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Zadne2017() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Zadne2017Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zadne2017' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Zadne2017Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Invalida2017() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Invalida2017Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Invalida2017' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Invalida2017Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZTP2017() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.ZTP2017Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZTP2017' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.ZTP2017Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Duchodce2017() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Duchodce2017Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Duchodce2017' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Duchodce2017Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sponzor2017() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Sponzor2017Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sponzor2017' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Sponzor2017Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Funkcionar2017() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Funkcionar2017Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Funkcionar2017' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Funkcionar2017Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Dite2017() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Dite2017Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dite2017' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Dite2017Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Zena2017() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Zena2017Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zena2017' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Zena2017Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Zadne2018() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Zadne2018Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zadne2018' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Zadne2018Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Invalida2018() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Invalida2018Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Invalida2018' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Invalida2018Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZTP2018() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.ZTP2018Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZTP2018' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.ZTP2018Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Duchodce2018() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Duchodce2018Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Duchodce2018' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Duchodce2018Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sponzor2018() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Sponzor2018Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sponzor2018' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Sponzor2018Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Funkcionar2018() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Funkcionar2018Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Funkcionar2018' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Funkcionar2018Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Dite2018() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Dite2018Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dite2018' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Dite2018Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Zena2018() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Zena2018Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zena2018' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Zena2018Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Zadne2019() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Zadne2019Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zadne2019' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Zadne2019Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Invalida2019() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Invalida2019Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Invalida2019' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Invalida2019Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZTP2019() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.ZTP2019Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZTP2019' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.ZTP2019Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Duchodce2019() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Duchodce2019Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Duchodce2019' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Duchodce2019Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sponzor2019() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Sponzor2019Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sponzor2019' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Sponzor2019Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Funkcionar2019() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Funkcionar2019Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Funkcionar2019' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Funkcionar2019Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Dite2019() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Dite2019Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dite2019' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Dite2019Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Zena2019() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.Zena2019Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zena2019' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.Zena2019Column) = value
            End Set
        End Property
        
    End Class
    
End Class
