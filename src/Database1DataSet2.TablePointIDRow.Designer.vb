Option Strict Off
Option Explicit On

Partial Public Class Database1DataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TablePointIDRow
        Inherits Global.System.Data.DataRow
        
        Private tableTablePointID As TablePointIDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTablePointID = CType(Me.Table,TablePointIDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P5_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P5_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P5_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P5_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P6_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P6_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P6_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P6_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P7_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P7_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P7_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P7_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P8_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P8_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P8_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P8_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P9_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P9_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P9_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P9_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P10_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P10_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P10_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P10_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P11_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P11_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P11_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P11_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P12_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P12_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P12_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P12_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P13_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P13_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P13_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P13_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P14_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P14_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P14_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P14_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P15_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P15_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P15_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P15_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P16_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P16_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P16_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P16_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P17_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P17_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P17_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P17_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P18_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P18_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P18_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P18_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P19_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P19_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P19_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P19_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P20_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P20_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P20_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P20_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P21_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P21_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P21_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P21_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P22_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P22_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P22_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P22_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P23_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P23_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P23_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P23_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P24_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P24_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P24_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P24_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P25_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P25_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P25_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P25_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P26_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P26_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P26_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P26_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P27_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P27_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P27_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P27_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P28_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P28_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P28_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P28_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P29_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P29_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P29_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P29_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P30_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P30_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P30_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P30_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P31_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P31_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P31_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P31_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P32_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P32_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P32_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P32_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P33_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P33_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P33_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P33_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P34_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P34_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P34_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P34_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P35_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P35_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P35_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P35_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P36_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P36_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P36_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P36_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P37_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P37_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P37_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P37_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P38_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P38_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P38_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P38_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P39_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P39_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P39_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P39_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P40_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P40_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P40_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P40_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P41_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P41_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P41_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P41_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P42_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P42_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P42_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P42_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P43_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P43_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P43_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P43_IDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
