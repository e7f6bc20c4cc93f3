Option Strict Off
Option Explicit On

Partial Public Class Database1DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TablePointNameRow
        Inherits Global.System.Data.DataRow
        
        Private tableTablePointName As TablePointNameDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTablePointName = CType(Me.Table,TablePointNameDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P15_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTablePointName.P15_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P15_Name' in table 'TablePointName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointName.P15_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P16_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTablePointName.P16_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P16_Name' in table 'TablePointName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointName.P16_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P17_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTablePointName.P17_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P17_Name' in table 'TablePointName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointName.P17_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P18_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTablePointName.P18_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P18_Name' in table 'TablePointName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointName.P18_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P19_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTablePointName.P19_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P19_Name' in table 'TablePointName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointName.P19_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P20_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTablePointName.P20_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P20_Name' in table 'TablePointName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointName.P20_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P21_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTablePointName.P21_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P21_Name' in table 'TablePointName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointName.P21_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P22_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTablePointName.P22_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P22_Name' in table 'TablePointName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointName.P22_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P23_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTablePointName.P23_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P23_Name' in table 'TablePointName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointName.P23_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P24_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTablePointName.P24_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P24_Name' in table 'TablePointName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointName.P24_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P25_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTablePointName.P25_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P25_Name' in table 'TablePointName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointName.P25_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P26_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTablePointName.P26_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P26_Name' in table 'TablePointName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointName.P26_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P27_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTablePointName.P27_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P27_Name' in table 'TablePointName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointName.P27_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P28_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTablePointName.P28_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P28_Name' in table 'TablePointName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointName.P28_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P29_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTablePointName.P29_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P29_Name' in table 'TablePointName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointName.P29_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P30_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTablePointName.P30_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P30_Name' in table 'TablePointName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointName.P30_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P31_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTablePointName.P31_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P31_Name' in table 'TablePointName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointName.P31_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P32_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTablePointName.P32_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P32_Name' in table 'TablePointName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointName.P32_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P33_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTablePointName.P33_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P33_Name' in table 'TablePointName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointName.P33_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P34_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTablePointName.P34_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P34_Name' in table 'TablePointName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointName.P34_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P35_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTablePointName.P35_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P35_Name' in table 'TablePointName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointName.P35_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P36_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTablePointName.P36_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P36_Name' in table 'TablePointName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointName.P36_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P37_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTablePointName.P37_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P37_Name' in table 'TablePointName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointName.P37_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P38_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTablePointName.P38_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P38_Name' in table 'TablePointName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointName.P38_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P39_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTablePointName.P39_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P39_Name' in table 'TablePointName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointName.P39_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P40_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTablePointName.P40_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P40_Name' in table 'TablePointName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointName.P40_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P41_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTablePointName.P41_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P41_Name' in table 'TablePointName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointName.P41_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P42_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTablePointName.P42_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P42_Name' in table 'TablePointName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointName.P42_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P43_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTablePointName.P43_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P43_Name' in table 'TablePointName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointName.P43_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P44_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTablePointName.P44_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P44_Name' in table 'TablePointName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointName.P44_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P45_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTablePointName.P45_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P45_Name' in table 'TablePointName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointName.P45_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P46_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTablePointName.P46_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P46_Name' in table 'TablePointName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointName.P46_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P47_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTablePointName.P47_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P47_Name' in table 'TablePointName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointName.P47_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P48_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTablePointName.P48_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P48_Name' in table 'TablePointName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointName.P48_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P49_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTablePointName.P49_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P49_Name' in table 'TablePointName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointName.P49_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P50_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTablePointName.P50_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P50_Name' in table 'TablePointName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointName.P50_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P51_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTablePointName.P51_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P51_Name' in table 'TablePointName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointName.P51_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P52_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTablePointName.P52_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P52_Name' in table 'TablePointName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointName.P52_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P53_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTablePointName.P53_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P53_Name' in table 'TablePointName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointName.P53_NameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
