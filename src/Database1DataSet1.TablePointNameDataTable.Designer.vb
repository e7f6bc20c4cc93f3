Option Strict Off
Option Explicit On

Partial Public Class Database1DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TablePointNameDataTable
        Inherits Global.System.Data.TypedTableBase(Of TablePointNameRow)
        
        Private columnP1_Name As Global.System.Data.DataColumn
        
        Private columnP2_Name As Global.System.Data.DataColumn
        
        Private columnP3_Name As Global.System.Data.DataColumn
        
        Private columnP4_Name As Global.System.Data.DataColumn
        
        Private columnP5_Name As Global.System.Data.DataColumn
        
        Private columnP6_Name As Global.System.Data.DataColumn
        
        Private columnP7_Name As Global.System.Data.DataColumn
        
        Private columnP8_Name As Global.System.Data.DataColumn
        
        Private columnP9_Name As Global.System.Data.DataColumn
        
        Private columnP10_Name As Global.System.Data.DataColumn
        
        Private columnP11_Name As Global.System.Data.DataColumn
        
        Private columnP12_Name As Global.System.Data.DataColumn
        
        Private columnP13_Name As Global.System.Data.DataColumn
        
        Private columnP14_Name As Global.System.Data.DataColumn
        
        Private columnP15_Name As Global.System.Data.DataColumn
        
        Private columnP16_Name As Global.System.Data.DataColumn
        
        Private columnP17_Name As Global.System.Data.DataColumn
        
        Private columnP18_Name As Global.System.Data.DataColumn
        
        Private columnP19_Name As Global.System.Data.DataColumn
        
        Private columnP20_Name As Global.System.Data.DataColumn
        
        Private columnP21_Name As Global.System.Data.DataColumn
        
        Private columnP22_Name As Global.System.Data.DataColumn
        
        Private columnP23_Name As Global.System.Data.DataColumn
        
        Private columnP24_Name As Global.System.Data.DataColumn
        
        Private columnP25_Name As Global.System.Data.DataColumn
        
        Private columnP26_Name As Global.System.Data.DataColumn
        
        Private columnP27_Name As Global.System.Data.DataColumn
        
        Private columnP28_Name As Global.System.Data.DataColumn
        
        Private columnP29_Name As Global.System.Data.DataColumn
        
        Private columnP30_Name As Global.System.Data.DataColumn
        
        Private columnP31_Name As Global.System.Data.DataColumn
        
        Private columnP32_Name As Global.System.Data.DataColumn
        
        Private columnP33_Name As Global.System.Data.DataColumn
        
        Private columnP34_Name As Global.System.Data.DataColumn
        
        Private columnP35_Name As Global.System.Data.DataColumn
        
        Private columnP36_Name As Global.System.Data.DataColumn
        
        Private columnP37_Name As Global.System.Data.DataColumn
        
        Private columnP38_Name As Global.System.Data.DataColumn
        
        Private columnP39_Name As Global.System.Data.DataColumn
        
        Private columnP40_Name As Global.System.Data.DataColumn
        
        Private columnP41_Name As Global.System.Data.DataColumn
        
        Private columnP42_Name As Global.System.Data.DataColumn
        
        Private columnP43_Name As Global.System.Data.DataColumn
        
        Private columnP44_Name As Global.System.Data.DataColumn
        
        Private columnP45_Name As Global.System.Data.DataColumn
        
        Private columnP46_Name As Global.System.Data.DataColumn
        
        Private columnP47_Name As Global.System.Data.DataColumn
        
        Private columnP48_Name As Global.System.Data.DataColumn
        
        Private columnP49_Name As Global.System.Data.DataColumn
        
        Private columnP50_Name As Global.System.Data.DataColumn
        
        Private columnP51_Name As Global.System.Data.DataColumn
        
        Private columnP52_Name As Global.System.Data.DataColumn
        
        Private columnP53_Name As Global.System.Data.DataColumn
        
        Private columnP54_Name As Global.System.Data.DataColumn
        
        Private columnP55_Name As Global.System.Data.DataColumn
        
        Private columnP56_Name As Global.System.Data.DataColumn
        
        Private columnP57_Name As Global.System.Data.DataColumn
        
        Private columnP58_Name As Global.System.Data.DataColumn
        
        Private columnP59_Name As Global.System.Data.DataColumn
        
        Private columnP60_Name As Global.System.Data.DataColumn
        
        Private columnP61_Name As Global.System.Data.DataColumn
        
        Private columnP62_Name As Global.System.Data.DataColumn
        
        Private columnP63_Name As Global.System.Data.DataColumn
        
        Private columnP64_Name As Global.System.Data.DataColumn
        
        Private columnP65_Name As Global.System.Data.DataColumn
        
        Private columnP66_Name As Global.System.Data.DataColumn
        
        Private columnP67_Name As Global.System.Data.DataColumn
        
        Private columnP68_Name As Global.System.Data.DataColumn
        
        Private columnP69_Name As Global.System.Data.DataColumn
        
        Private columnP70_Name As Global.System.Data.DataColumn
        
        Private columnP71_Name As Global.System.Data.DataColumn
        
        Private columnP72_Name As Global.System.Data.DataColumn
        
        Private columnP73_Name As Global.System.Data.DataColumn
        
        Private columnP74_Name As Global.System.Data.DataColumn
        
        Private columnP75_Name As Global.System.Data.DataColumn
        
        Private columnP76_Name As Global.System.Data.DataColumn
        
        Private columnP77_Name As Global.System.Data.DataColumn
        
        Private columnP78_Name As Global.System.Data.DataColumn
        
        Private columnP79_Name As Global.System.Data.DataColumn
        
        Private columnP80_Name As Global.System.Data.DataColumn
        
        Private columnP81_Name As Global.System.Data.DataColumn
        
        Private columnP82_Name As Global.System.Data.DataColumn
        
        Private columnP83_Name As Global.System.Data.DataColumn
        
        Private columnP84_Name As Global.System.Data.DataColumn
        
        Private columnP85_Name As Global.System.Data.DataColumn
        
        Private columnP86_Name As Global.System.Data.DataColumn
        
        Private columnP87_Name As Global.System.Data.DataColumn
        
        Private columnP88_Name As Global.System.Data.DataColumn
        
        Private columnP89_Name As Global.System.Data.DataColumn
        
        Private columnP90_Name As Global.System.Data.DataColumn
        
        Private columnP91_Name As Global.System.Data.DataColumn
        
        Private columnP92_Name As Global.System.Data.DataColumn
        
        Private columnP93_Name As Global.System.Data.DataColumn
        
        Private columnP94_Name As Global.System.Data.DataColumn
        
        Private columnP95_Name As Global.System.Data.DataColumn
        
        Private columnP96_Name As Global.System.Data.DataColumn
        
        Private columnP97_Name As Global.System.Data.DataColumn
        
        Private columnP98_Name As Global.System.Data.DataColumn
        
        Private columnP99_Name As Global.System.Data.DataColumn
        
        Private columnP100_Name As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TablePointName"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P1_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P2_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P3_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP3_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P4_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP4_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P5_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP5_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P6_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP6_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P7_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP7_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P8_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP8_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P9_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP9_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P10_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP10_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P11_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP11_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P12_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP12_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P13_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP13_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P14_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP14_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P15_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP15_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P16_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP16_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P17_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP17_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P18_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP18_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P19_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP19_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P20_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP20_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P21_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP21_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P22_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP22_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P23_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP23_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P24_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP24_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P25_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP25_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P26_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP26_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P27_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP27_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P28_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP28_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P29_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP29_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P30_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP30_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P31_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP31_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P32_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP32_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P33_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP33_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P34_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP34_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P35_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP35_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P36_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP36_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P37_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP37_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P38_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP38_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P39_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP39_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P40_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP40_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P41_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP41_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P42_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP42_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P43_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP43_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P44_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP44_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P45_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP45_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P46_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP46_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P47_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP47_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P48_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP48_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P49_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP49_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P50_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP50_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P51_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP51_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P52_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP52_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P53_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP53_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P54_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP54_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P55_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP55_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P56_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP56_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P57_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP57_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P58_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP58_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P59_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP59_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P60_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP60_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P61_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP61_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P62_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP62_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P63_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP63_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P64_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP64_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P65_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP65_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P66_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP66_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P67_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP67_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P68_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP68_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P69_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP69_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P70_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP70_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P71_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP71_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P72_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP72_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P73_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP73_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P74_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP74_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P75_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP75_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P76_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP76_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P77_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP77_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P78_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP78_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P79_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP79_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P80_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP80_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P81_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP81_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P82_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP82_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P83_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP83_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P84_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP84_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P85_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP85_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P86_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP86_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P87_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP87_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P88_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP88_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P89_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP89_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P90_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP90_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P91_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP91_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P92_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP92_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P93_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP93_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P94_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP94_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P95_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP95_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P96_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP96_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P97_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP97_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P98_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP98_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P99_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP99_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P100_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP100_Name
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TablePointNameRow
            Get
                Return CType(Me.Rows(index),TablePointNameRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TablePointNameRowChanging As TablePointNameRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TablePointNameRowChanged As TablePointNameRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TablePointNameRowDeleting As TablePointNameRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TablePointNameRowDeleted As TablePointNameRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTablePointNameRow(ByVal row As TablePointNameRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTablePointNameRow( _
                    ByVal P1_Name As String,  _
                    ByVal P2_Name As String,  _
                    ByVal P3_Name As String,  _
                    ByVal P4_Name As String,  _
                    ByVal P5_Name As String,  _
                    ByVal P6_Name As String,  _
                    ByVal P7_Name As String,  _
                    ByVal P8_Name As String,  _
                    ByVal P9_Name As String,  _
                    ByVal P10_Name As String,  _
                    ByVal P11_Name As String,  _
                    ByVal P12_Name As String,  _
                    ByVal P13_Name As String,  _
                    ByVal P14_Name As String,  _
                    ByVal P15_Name As String,  _
                    ByVal P16_Name As String,  _
                    ByVal P17_Name As String,  _
                    ByVal P18_Name As String,  _
                    ByVal P19_Name As String,  _
                    ByVal P20_Name As String,  _
                    ByVal P21_Name As String,  _
                    ByVal P22_Name As String,  _
                    ByVal P23_Name As String,  _
                    ByVal P24_Name As String,  _
                    ByVal P25_Name As String,  _
                    ByVal P26_Name As String,  _
                    ByVal P27_Name As String,  _
                    ByVal P28_Name As String,  _
                    ByVal P29_Name As String,  _
                    ByVal P30_Name As String,  _
                    ByVal P31_Name As String,  _
                    ByVal P32_Name As String,  _
                    ByVal P33_Name As String,  _
                    ByVal P34_Name As String,  _
                    ByVal P35_Name As String,  _
                    ByVal P36_Name As String,  _
                    ByVal P37_Name As String,  _
                    ByVal P38_Name As String,  _
                    ByVal P39_Name As String,  _
                    ByVal P40_Name As String,  _
                    ByVal P41_Name As String,  _
                    ByVal P42_Name As String,  _
                    ByVal P43_Name As String,  _
                    ByVal P44_Name As String,  _
                    ByVal P45_Name As String,  _
                    ByVal P46_Name As String,  _
                    ByVal P47_Name As String,  _
                    ByVal P48_Name As String,  _
                    ByVal P49_Name As String,  _
                    ByVal P50_Name As String,  _
                    ByVal P51_Name As String,  _
                    ByVal P52_Name As String,  _
                    ByVal P53_Name As String,  _
                    ByVal P54_Name As String,  _
                    ByVal P55_Name As String,  _
                    ByVal P56_Name As String,  _
                    ByVal P57_Name As String,  _
                    ByVal P58_Name As String,  _
                    ByVal P59_Name As String,  _
                    ByVal P60_Name As String,  _
                    ByVal P61_Name As String,  _
                    ByVal P62_Name As String,  _
                    ByVal P63_Name As String,  _
                    ByVal P64_Name As String,  _
                    ByVal P65_Name As String,  _
                    ByVal P66_Name As String,  _
                    ByVal P67_Name As String,  _
                    ByVal P68_Name As String,  _
                    ByVal P69_Name As String,  _
                    ByVal P70_Name As String,  _
                    ByVal P71_Name As String,  _
                    ByVal P72_Name As String,  _
                    ByVal P73_Name As String,  _
                    ByVal P74_Name As String,  _
                    ByVal P75_Name As String,  _
                    ByVal P76_Name As String,  _
                    ByVal P77_Name As String,  _
                    ByVal P78_Name As String,  _
                    ByVal P79_Name As String,  _
                    ByVal P80_Name As String,  _
                    ByVal P81_Name As String,  _
                    ByVal P82_Name As String,  _
                    ByVal P83_Name As String,  _
                    ByVal P84_Name As String,  _
                    ByVal P85_Name As String,  _
                    ByVal P86_Name As String,  _
                    ByVal P87_Name As String,  _
                    ByVal P88_Name As String,  _
                    ByVal P89_Name As String,  _
                    ByVal P90_Name As String,  _
                    ByVal P91_Name As String,  _
                    ByVal P92_Name As String,  _
                    ByVal P93_Name As String,  _
                    ByVal P94_Name As String,  _
                    ByVal P95_Name As String,  _
                    ByVal P96_Name As String,  _
                    ByVal P97_Name As String,  _
                    ByVal P98_Name As String,  _
                    ByVal P99_Name As String,  _
                    ByVal P100_Name As String) As TablePointNameRow
            Dim rowTablePointNameRow As TablePointNameRow = CType(Me.NewRow,TablePointNameRow)
            Dim columnValuesArray() As Object = New Object() {P1_Name, P2_Name, P3_Name, P4_Name, P5_Name, P6_Name, P7_Name, P8_Name, P9_Name, P10_Name, P11_Name, P12_Name, P13_Name, P14_Name, P15_Name, P16_Name, P17_Name, P18_Name, P19_Name, P20_Name, P21_Name, P22_Name, P23_Name, P24_Name, P25_Name, P26_Name, P27_Name, P28_Name, P29_Name, P30_Name, P31_Name, P32_Name, P33_Name, P34_Name, P35_Name, P36_Name, P37_Name, P38_Name, P39_Name, P40_Name, P41_Name, P42_Name, P43_Name, P44_Name, P45_Name, P46_Name, P47_Name, P48_Name, P49_Name, P50_Name, P51_Name, P52_Name, P53_Name, P54_Name, P55_Name, P56_Name, P57_Name, P58_Name, P59_Name, P60_Name, P61_Name, P62_Name, P63_Name, P64_Name, P65_Name, P66_Name, P67_Name, P68_Name, P69_Name, P70_Name, P71_Name, P72_Name, P73_Name, P74_Name, P75_Name, P76_Name, P77_Name, P78_Name, P79_Name, P80_Name, P81_Name, P82_Name, P83_Name, P84_Name, P85_Name, P86_Name, P87_Name, P88_Name, P89_Name, P90_Name, P91_Name, P92_Name, P93_Name, P94_Name, P95_Name, P96_Name, P97_Name, P98_Name, P99_Name, P100_Name}
            rowTablePointNameRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTablePointNameRow)
            Return rowTablePointNameRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TablePointNameDataTable = CType(MyBase.Clone,TablePointNameDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TablePointNameDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnP1_Name = MyBase.Columns("P1_Name")
            Me.columnP2_Name = MyBase.Columns("P2_Name")
            Me.columnP3_Name = MyBase.Columns("P3_Name")
            Me.columnP4_Name = MyBase.Columns("P4_Name")
            Me.columnP5_Name = MyBase.Columns("P5_Name")
            Me.columnP6_Name = MyBase.Columns("P6_Name")
            Me.columnP7_Name = MyBase.Columns("P7_Name")
            Me.columnP8_Name = MyBase.Columns("P8_Name")
            Me.columnP9_Name = MyBase.Columns("P9_Name")
            Me.columnP10_Name = MyBase.Columns("P10_Name")
            Me.columnP11_Name = MyBase.Columns("P11_Name")
            Me.columnP12_Name = MyBase.Columns("P12_Name")
            Me.columnP13_Name = MyBase.Columns("P13_Name")
            Me.columnP14_Name = MyBase.Columns("P14_Name")
            Me.columnP15_Name = MyBase.Columns("P15_Name")
            Me.columnP16_Name = MyBase.Columns("P16_Name")
            Me.columnP17_Name = MyBase.Columns("P17_Name")
            Me.columnP18_Name = MyBase.Columns("P18_Name")
            Me.columnP19_Name = MyBase.Columns("P19_Name")
            Me.columnP20_Name = MyBase.Columns("P20_Name")
            Me.columnP21_Name = MyBase.Columns("P21_Name")
            Me.columnP22_Name = MyBase.Columns("P22_Name")
            Me.columnP23_Name = MyBase.Columns("P23_Name")
            Me.columnP24_Name = MyBase.Columns("P24_Name")
            Me.columnP25_Name = MyBase.Columns("P25_Name")
            Me.columnP26_Name = MyBase.Columns("P26_Name")
            Me.columnP27_Name = MyBase.Columns("P27_Name")
            Me.columnP28_Name = MyBase.Columns("P28_Name")
            Me.columnP29_Name = MyBase.Columns("P29_Name")
            Me.columnP30_Name = MyBase.Columns("P30_Name")
            Me.columnP31_Name = MyBase.Columns("P31_Name")
            Me.columnP32_Name = MyBase.Columns("P32_Name")
            Me.columnP33_Name = MyBase.Columns("P33_Name")
            Me.columnP34_Name = MyBase.Columns("P34_Name")
            Me.columnP35_Name = MyBase.Columns("P35_Name")
            Me.columnP36_Name = MyBase.Columns("P36_Name")
            Me.columnP37_Name = MyBase.Columns("P37_Name")
            Me.columnP38_Name = MyBase.Columns("P38_Name")
            Me.columnP39_Name = MyBase.Columns("P39_Name")
            Me.columnP40_Name = MyBase.Columns("P40_Name")
            Me.columnP41_Name = MyBase.Columns("P41_Name")
            Me.columnP42_Name = MyBase.Columns("P42_Name")
            Me.columnP43_Name = MyBase.Columns("P43_Name")
            Me.columnP44_Name = MyBase.Columns("P44_Name")
            Me.columnP45_Name = MyBase.Columns("P45_Name")
            Me.columnP46_Name = MyBase.Columns("P46_Name")
            Me.columnP47_Name = MyBase.Columns("P47_Name")
            Me.columnP48_Name = MyBase.Columns("P48_Name")
            Me.columnP49_Name = MyBase.Columns("P49_Name")
            Me.columnP50_Name = MyBase.Columns("P50_Name")
            Me.columnP51_Name = MyBase.Columns("P51_Name")
            Me.columnP52_Name = MyBase.Columns("P52_Name")
            Me.columnP53_Name = MyBase.Columns("P53_Name")
            Me.columnP54_Name = MyBase.Columns("P54_Name")
            Me.columnP55_Name = MyBase.Columns("P55_Name")
            Me.columnP56_Name = MyBase.Columns("P56_Name")
            Me.columnP57_Name = MyBase.Columns("P57_Name")
            Me.columnP58_Name = MyBase.Columns("P58_Name")
            Me.columnP59_Name = MyBase.Columns("P59_Name")
            Me.columnP60_Name = MyBase.Columns("P60_Name")
            Me.columnP61_Name = MyBase.Columns("P61_Name")
            Me.columnP62_Name = MyBase.Columns("P62_Name")
            Me.columnP63_Name = MyBase.Columns("P63_Name")
            Me.columnP64_Name = MyBase.Columns("P64_Name")
            Me.columnP65_Name = MyBase.Columns("P65_Name")
            Me.columnP66_Name = MyBase.Columns("P66_Name")
            Me.columnP67_Name = MyBase.Columns("P67_Name")
            Me.columnP68_Name = MyBase.Columns("P68_Name")
            Me.columnP69_Name = MyBase.Columns("P69_Name")
            Me.columnP70_Name = MyBase.Columns("P70_Name")
            Me.columnP71_Name = MyBase.Columns("P71_Name")
            Me.columnP72_Name = MyBase.Columns("P72_Name")
            Me.columnP73_Name = MyBase.Columns("P73_Name")
            Me.columnP74_Name = MyBase.Columns("P74_Name")
            Me.columnP75_Name = MyBase.Columns("P75_Name")
            Me.columnP76_Name = MyBase.Columns("P76_Name")
            Me.columnP77_Name = MyBase.Columns("P77_Name")
            Me.columnP78_Name = MyBase.Columns("P78_Name")
            Me.columnP79_Name = MyBase.Columns("P79_Name")
            Me.columnP80_Name = MyBase.Columns("P80_Name")
            Me.columnP81_Name = MyBase.Columns("P81_Name")
            Me.columnP82_Name = MyBase.Columns("P82_Name")
            Me.columnP83_Name = MyBase.Columns("P83_Name")
            Me.columnP84_Name = MyBase.Columns("P84_Name")
            Me.columnP85_Name = MyBase.Columns("P85_Name")
            Me.columnP86_Name = MyBase.Columns("P86_Name")
            Me.columnP87_Name = MyBase.Columns("P87_Name")
            Me.columnP88_Name = MyBase.Columns("P88_Name")
            Me.columnP89_Name = MyBase.Columns("P89_Name")
            Me.columnP90_Name = MyBase.Columns("P90_Name")
            Me.columnP91_Name = MyBase.Columns("P91_Name")
            Me.columnP92_Name = MyBase.Columns("P92_Name")
            Me.columnP93_Name = MyBase.Columns("P93_Name")
            Me.columnP94_Name = MyBase.Columns("P94_Name")
            Me.columnP95_Name = MyBase.Columns("P95_Name")
            Me.columnP96_Name = MyBase.Columns("P96_Name")
            Me.columnP97_Name = MyBase.Columns("P97_Name")
            Me.columnP98_Name = MyBase.Columns("P98_Name")
            Me.columnP99_Name = MyBase.Columns("P99_Name")
            Me.columnP100_Name = MyBase.Columns("P100_Name")
        End Sub
        
    End Class
    
End Class
