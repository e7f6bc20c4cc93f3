Option Strict Off
Option Explicit On

Partial Public Class Database1DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TablePointIDRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P44_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P44_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P44_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P44_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P45_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P45_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P45_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P45_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P46_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P46_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P46_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P46_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P47_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P47_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P47_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P47_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P48_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P48_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P48_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P48_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P49_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P49_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P49_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P49_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P50_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P50_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P50_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P50_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P51_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P51_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P51_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P51_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P52_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P52_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P52_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P52_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P53_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P53_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P53_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P53_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P54_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P54_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P54_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P54_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P55_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P55_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P55_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P55_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P56_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P56_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P56_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P56_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P57_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P57_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P57_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P57_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P58_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P58_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P58_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P58_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P59_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P59_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P59_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P59_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P60_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P60_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P60_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P60_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P61_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P61_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P61_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P61_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P62_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P62_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P62_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P62_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P63_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P63_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P63_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P63_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P64_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P64_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P64_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P64_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P65_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P65_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P65_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P65_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P66_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P66_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P66_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P66_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P67_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P67_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P67_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P67_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P68_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P68_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P68_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P68_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P69_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P69_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P69_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P69_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P70_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P70_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P70_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P70_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P71_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P71_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P71_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P71_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P72_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P72_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P72_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P72_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P73_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P73_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P73_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P73_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P74_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P74_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P74_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P74_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P75_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P75_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P75_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P75_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P76_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P76_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P76_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P76_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P77_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P77_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P77_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P77_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P78_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P78_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P78_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P78_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P79_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P79_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P79_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P79_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P80_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P80_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P80_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P80_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P81_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P81_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P81_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P81_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P82_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTablePointID.P82_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P82_ID' in table 'TablePointID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablePointID.P82_IDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
