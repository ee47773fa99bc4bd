Partial Public Class KartyClenuDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CleniRow
        Inherits Global.System.Data.DataRow
        
        Private tableCleni As CleniDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VekovaSkupina2016() As String
            Get
                Try 
                    Return CType(Me(Me.tableCleni.VekovaSkupina2016Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VekovaSkupina2016' in table 'Cleni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCleni.VekovaSkupina2016Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VekovaSkupina2017() As String
            Get
                Try 
                    Return CType(Me(Me.tableCleni.VekovaSkupina2017Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VekovaSkupina2017' in table 'Cleni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCleni.VekovaSkupina2017Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VekovaSkupina2018() As String
            Get
                Try 
                    Return CType(Me(Me.tableCleni.VekovaSkupina2018Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VekovaSkupina2018' in table 'Cleni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCleni.VekovaSkupina2018Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VekovaSkupina2019() As String
            Get
                Try 
                    Return CType(Me(Me.tableCleni.VekovaSkupina2019Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VekovaSkupina2019' in table 'Cleni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCleni.VekovaSkupina2019Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VekovaSkupina2020() As String
            Get
                Try 
                    Return CType(Me(Me.tableCleni.VekovaSkupina2020Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VekovaSkupina2020' in table 'Cleni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCleni.VekovaSkupina2020Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StavClenstvi2014() As String
            Get
                Try 
                    Return CType(Me(Me.tableCleni.StavClenstvi2014Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StavClenstvi2014' in table 'Cleni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCleni.StavClenstvi2014Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StavClenstvi2015() As String
            Get
                Try 
                    Return CType(Me(Me.tableCleni.StavClenstvi2015Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StavClenstvi2015' in table 'Cleni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCleni.StavClenstvi2015Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StavClenstvi2016() As String
            Get
                Try 
                    Return CType(Me(Me.tableCleni.StavClenstvi2016Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StavClenstvi2016' in table 'Cleni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCleni.StavClenstvi2016Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StavClenstvi2017() As String
            Get
                Try 
                    Return CType(Me(Me.tableCleni.StavClenstvi2017Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StavClenstvi2017' in table 'Cleni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCleni.StavClenstvi2017Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StavClenstvi2018() As String
            Get
                Try 
                    Return CType(Me(Me.tableCleni.StavClenstvi2018Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StavClenstvi2018' in table 'Cleni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCleni.StavClenstvi2018Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StavClenstvi2019() As String
            Get
                Try 
                    Return CType(Me(Me.tableCleni.StavClenstvi2019Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StavClenstvi2019' in table 'Cleni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCleni.StavClenstvi2019Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StavClenstvi2020() As String
            Get
                Try 
                    Return CType(Me(Me.tableCleni.StavClenstvi2020Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StavClenstvi2020' in table 'Cleni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCleni.StavClenstvi2020Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BrigadniVyuziti() As String
            Get
                Try 
                    Return CType(Me(Me.tableCleni.BrigadniVyuzitiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrigadniVyuziti' in table 'Cleni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCleni.BrigadniVyuzitiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BrigadniOmezeni2014() As String
            Get
                Try 
                    Return CType(Me(Me.tableCleni.BrigadniOmezeni2014Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrigadniOmezeni2014' in table 'Cleni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCleni.BrigadniOmezeni2014Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BrigadniOmezeni2015() As String
            Get
                Try 
                    Return CType(Me(Me.tableCleni.BrigadniOmezeni2015Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrigadniOmezeni2015' in table 'Cleni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCleni.BrigadniOmezeni2015Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BrigadniOmezeni2016() As String
            Get
                Try 
                    Return CType(Me(Me.tableCleni.BrigadniOmezeni2016Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrigadniOmezeni2016' in table 'Cleni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCleni.BrigadniOmezeni2016Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BrigadniOmezeni2017() As String
            Get
                Try 
                    Return CType(Me(Me.tableCleni.BrigadniOmezeni2017Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrigadniOmezeni2017' in table 'Cleni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCleni.BrigadniOmezeni2017Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BrigadniOmezeni2018() As String
            Get
                Try 
                    Return CType(Me(Me.tableCleni.BrigadniOmezeni2018Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrigadniOmezeni2018' in table 'Cleni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCleni.BrigadniOmezeni2018Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BrigadniOmezeni2019() As String
            Get
                Try 
                    Return CType(Me(Me.tableCleni.BrigadniOmezeni2019Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrigadniOmezeni2019' in table 'Cleni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCleni.BrigadniOmezeni2019Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BrigadniOmezeni2020() As String
            Get
                Try 
                    Return CType(Me(Me.tableCleni.BrigadniOmezeni2020Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrigadniOmezeni2020' in table 'Cleni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCleni.BrigadniOmezeni2020Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableCleni.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'Cleni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCleni.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Telefon() As String
            Get
                Try 
                    Return CType(Me(Me.tableCleni.TelefonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefon' in table 'Cleni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCleni.TelefonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mesto() As String
            Get
                Try 
                    Return CType(Me(Me.tableCleni.MestoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mesto' in table 'Cleni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCleni.MestoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlatceBrigad() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCleni.PlatceBrigadColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlatceBrigad' in table 'Cleni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCleni.PlatceBrigadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Zena() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCleni.ZenaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zena' in table 'Cleni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCleni.ZenaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Znacka() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCleni.ZnackaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Znacka' in table 'Cleni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCleni.ZnackaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ListekVydal() As String
            Get
                Try 
                    Return CType(Me(Me.tableCleni.ListekVydalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ListekVydal' in table 'Cleni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCleni.ListekVydalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ListekCislo() As String
            Get
                Try 
                    Return CType(Me(Me.tableCleni.ListekCisloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ListekCislo' in table 'Cleni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCleni.ListekCisloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ListekPlatnost() As String
            Get
                Try 
                    Return CType(Me(Me.tableCleni.ListekPlatnostColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ListekPlatnost' in table 'Cleni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCleni.ListekPlatnostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Znamka2014() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCleni.Znamka2014Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Znamka2014' in table 'Cleni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCleni.Znamka2014Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Znamka2015() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCleni.Znamka2015Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Znamka2015' in table 'Cleni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCleni.Znamka2015Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Znamka2016() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCleni.Znamka2016Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Znamka2016' in table 'Cleni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCleni.Znamka2016Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Znamka2017() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCleni.Znamka2017Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Znamka2017' in table 'Cleni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCleni.Znamka2017Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Znamka2018() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCleni.Znamka2018Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Znamka2018' in table 'Cleni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCleni.Znamka2018Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Znamka2019() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCleni.Znamka2019Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Znamka2019' in table 'Cleni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCleni.Znamka2019Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Znamka2020() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCleni.Znamka2020Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Znamka2020' in table 'Cleni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCleni.Znamka2020Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ulice() As String
            Get
                Try 
                    Return CType(Me(Me.tableCleni.UliceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ulice' in table 'Cleni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCleni.UliceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CP() As String
            Get
                Try 
                    Return CType(Me(Me.tableCleni.CPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CP' in table 'Cleni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCleni.CPColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
