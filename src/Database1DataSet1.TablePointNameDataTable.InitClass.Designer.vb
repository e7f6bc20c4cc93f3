Partial Public Class Database1DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TablePointNameDataTable
        Inherits Global.System.Data.TypedTableBase(Of TablePointNameRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnP1_Name = New Global.System.Data.DataColumn("P1_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_Name)
            Me.columnP2_Name = New Global.System.Data.DataColumn("P2_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2_Name)
            Me.columnP3_Name = New Global.System.Data.DataColumn("P3_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP3_Name)
            Me.columnP4_Name = New Global.System.Data.DataColumn("P4_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP4_Name)
            Me.columnP5_Name = New Global.System.Data.DataColumn("P5_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP5_Name)
            Me.columnP6_Name = New Global.System.Data.DataColumn("P6_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP6_Name)
            Me.columnP7_Name = New Global.System.Data.DataColumn("P7_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP7_Name)
            Me.columnP8_Name = New Global.System.Data.DataColumn("P8_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP8_Name)
            Me.columnP9_Name = New Global.System.Data.DataColumn("P9_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP9_Name)
            Me.columnP10_Name = New Global.System.Data.DataColumn("P10_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP10_Name)
            Me.columnP11_Name = New Global.System.Data.DataColumn("P11_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP11_Name)
            Me.columnP12_Name = New Global.System.Data.DataColumn("P12_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP12_Name)
            Me.columnP13_Name = New Global.System.Data.DataColumn("P13_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP13_Name)
            Me.columnP14_Name = New Global.System.Data.DataColumn("P14_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP14_Name)
            Me.columnP15_Name = New Global.System.Data.DataColumn("P15_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP15_Name)
            Me.columnP16_Name = New Global.System.Data.DataColumn("P16_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP16_Name)
            Me.columnP17_Name = New Global.System.Data.DataColumn("P17_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP17_Name)
            Me.columnP18_Name = New Global.System.Data.DataColumn("P18_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP18_Name)
            Me.columnP19_Name = New Global.System.Data.DataColumn("P19_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP19_Name)
            Me.columnP20_Name = New Global.System.Data.DataColumn("P20_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP20_Name)
            Me.columnP21_Name = New Global.System.Data.DataColumn("P21_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP21_Name)
            Me.columnP22_Name = New Global.System.Data.DataColumn("P22_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP22_Name)
            Me.columnP23_Name = New Global.System.Data.DataColumn("P23_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP23_Name)
            Me.columnP24_Name = New Global.System.Data.DataColumn("P24_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP24_Name)
            Me.columnP25_Name = New Global.System.Data.DataColumn("P25_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP25_Name)
            Me.columnP26_Name = New Global.System.Data.DataColumn("P26_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP26_Name)
            Me.columnP27_Name = New Global.System.Data.DataColumn("P27_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP27_Name)
            Me.columnP28_Name = New Global.System.Data.DataColumn("P28_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP28_Name)
            Me.columnP29_Name = New Global.System.Data.DataColumn("P29_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP29_Name)
            Me.columnP30_Name = New Global.System.Data.DataColumn("P30_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP30_Name)
            Me.columnP31_Name = New Global.System.Data.DataColumn("P31_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP31_Name)
            Me.columnP32_Name = New Global.System.Data.DataColumn("P32_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP32_Name)
            Me.columnP33_Name = New Global.System.Data.DataColumn("P33_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP33_Name)
            Me.columnP34_Name = New Global.System.Data.DataColumn("P34_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP34_Name)
            Me.columnP35_Name = New Global.System.Data.DataColumn("P35_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP35_Name)
            Me.columnP36_Name = New Global.System.Data.DataColumn("P36_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP36_Name)
            Me.columnP37_Name = New Global.System.Data.DataColumn("P37_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP37_Name)
            Me.columnP38_Name = New Global.System.Data.DataColumn("P38_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP38_Name)
            Me.columnP39_Name = New Global.System.Data.DataColumn("P39_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP39_Name)
            Me.columnP40_Name = New Global.System.Data.DataColumn("P40_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP40_Name)
            Me.columnP41_Name = New Global.System.Data.DataColumn("P41_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP41_Name)
            Me.columnP42_Name = New Global.System.Data.DataColumn("P42_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP42_Name)
            Me.columnP43_Name = New Global.System.Data.DataColumn("P43_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP43_Name)
            Me.columnP44_Name = New Global.System.Data.DataColumn("P44_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP44_Name)
            Me.columnP45_Name = New Global.System.Data.DataColumn("P45_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP45_Name)
            Me.columnP46_Name = New Global.System.Data.DataColumn("P46_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP46_Name)
            Me.columnP47_Name = New Global.System.Data.DataColumn("P47_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP47_Name)
            Me.columnP48_Name = New Global.System.Data.DataColumn("P48_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP48_Name)
            Me.columnP49_Name = New Global.System.Data.DataColumn("P49_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP49_Name)
            Me.columnP50_Name = New Global.System.Data.DataColumn("P50_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP50_Name)
            Me.columnP51_Name = New Global.System.Data.DataColumn("P51_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP51_Name)
            Me.columnP52_Name = New Global.System.Data.DataColumn("P52_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP52_Name)
            Me.columnP53_Name = New Global.System.Data.DataColumn("P53_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP53_Name)
            Me.columnP54_Name = New Global.System.Data.DataColumn("P54_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP54_Name)
            Me.columnP55_Name = New Global.System.Data.DataColumn("P55_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP55_Name)
            Me.columnP56_Name = New Global.System.Data.DataColumn("P56_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP56_Name)
            Me.columnP57_Name = New Global.System.Data.DataColumn("P57_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP57_Name)
            Me.columnP58_Name = New Global.System.Data.DataColumn("P58_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP58_Name)
            Me.columnP59_Name = New Global.System.Data.DataColumn("P59_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP59_Name)
            Me.columnP60_Name = New Global.System.Data.DataColumn("P60_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP60_Name)
            Me.columnP61_Name = New Global.System.Data.DataColumn("P61_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP61_Name)
            Me.columnP62_Name = New Global.System.Data.DataColumn("P62_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP62_Name)
            Me.columnP63_Name = New Global.System.Data.DataColumn("P63_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP63_Name)
            Me.columnP64_Name = New Global.System.Data.DataColumn("P64_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP64_Name)
            Me.columnP65_Name = New Global.System.Data.DataColumn("P65_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP65_Name)
            Me.columnP66_Name = New Global.System.Data.DataColumn("P66_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP66_Name)
            Me.columnP67_Name = New Global.System.Data.DataColumn("P67_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP67_Name)
            Me.columnP68_Name = New Global.System.Data.DataColumn("P68_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP68_Name)
            Me.columnP69_Name = New Global.System.Data.DataColumn("P69_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP69_Name)
            Me.columnP70_Name = New Global.System.Data.DataColumn("P70_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP70_Name)
            Me.columnP71_Name = New Global.System.Data.DataColumn("P71_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP71_Name)
            Me.columnP72_Name = New Global.System.Data.DataColumn("P72_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP72_Name)
            Me.columnP73_Name = New Global.System.Data.DataColumn("P73_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP73_Name)
            Me.columnP74_Name = New Global.System.Data.DataColumn("P74_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP74_Name)
            Me.columnP75_Name = New Global.System.Data.DataColumn("P75_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP75_Name)
            Me.columnP76_Name = New Global.System.Data.DataColumn("P76_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP76_Name)
            Me.columnP77_Name = New Global.System.Data.DataColumn("P77_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP77_Name)
            Me.columnP78_Name = New Global.System.Data.DataColumn("P78_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP78_Name)
            Me.columnP79_Name = New Global.System.Data.DataColumn("P79_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP79_Name)
            Me.columnP80_Name = New Global.System.Data.DataColumn("P80_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP80_Name)
            Me.columnP81_Name = New Global.System.Data.DataColumn("P81_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP81_Name)
            Me.columnP82_Name = New Global.System.Data.DataColumn("P82_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP82_Name)
            Me.columnP83_Name = New Global.System.Data.DataColumn("P83_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP83_Name)
            Me.columnP84_Name = New Global.System.Data.DataColumn("P84_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP84_Name)
            Me.columnP85_Name = New Global.System.Data.DataColumn("P85_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP85_Name)
            Me.columnP86_Name = New Global.System.Data.DataColumn("P86_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP86_Name)
            Me.columnP87_Name = New Global.System.Data.DataColumn("P87_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP87_Name)
            Me.columnP88_Name = New Global.System.Data.DataColumn("P88_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP88_Name)
            Me.columnP89_Name = New Global.System.Data.DataColumn("P89_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP89_Name)
            Me.columnP90_Name = New Global.System.Data.DataColumn("P90_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP90_Name)
            Me.columnP91_Name = New Global.System.Data.DataColumn("P91_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP91_Name)
            Me.columnP92_Name = New Global.System.Data.DataColumn("P92_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP92_Name)
            Me.columnP93_Name = New Global.System.Data.DataColumn("P93_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP93_Name)
            Me.columnP94_Name = New Global.System.Data.DataColumn("P94_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP94_Name)
            Me.columnP95_Name = New Global.System.Data.DataColumn("P95_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP95_Name)
            Me.columnP96_Name = New Global.System.Data.DataColumn("P96_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP96_Name)
            Me.columnP97_Name = New Global.System.Data.DataColumn("P97_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP97_Name)
            Me.columnP98_Name = New Global.System.Data.DataColumn("P98_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP98_Name)
            Me.columnP99_Name = New Global.System.Data.DataColumn("P99_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP99_Name)
            Me.columnP100_Name = New Global.System.Data.DataColumn("P100_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP100_Name)
            Me.columnP1_Name.MaxLength = 50
            Me.columnP2_Name.MaxLength = 50
            Me.columnP3_Name.MaxLength = 50
            Me.columnP4_Name.MaxLength = 50
            Me.columnP5_Name.MaxLength = 50
            Me.columnP6_Name.MaxLength = 50
            Me.columnP7_Name.MaxLength = 50
            Me.columnP8_Name.MaxLength = 50
            Me.columnP9_Name.MaxLength = 50
            Me.columnP10_Name.MaxLength = 50
            Me.columnP11_Name.MaxLength = 50
            Me.columnP12_Name.MaxLength = 50
            Me.columnP13_Name.MaxLength = 50
            Me.columnP14_Name.MaxLength = 50
            Me.columnP15_Name.MaxLength = 50
            Me.columnP16_Name.MaxLength = 50
            Me.columnP17_Name.MaxLength = 50
            Me.columnP18_Name.MaxLength = 50
            Me.columnP19_Name.MaxLength = 50
            Me.columnP20_Name.MaxLength = 50
            Me.columnP21_Name.MaxLength = 50
            Me.columnP22_Name.MaxLength = 50
            Me.columnP23_Name.MaxLength = 50
            Me.columnP24_Name.MaxLength = 50
            Me.columnP25_Name.MaxLength = 50
            Me.columnP26_Name.MaxLength = 50
            Me.columnP27_Name.MaxLength = 50
            Me.columnP28_Name.MaxLength = 50
            Me.columnP29_Name.MaxLength = 50
            Me.columnP30_Name.MaxLength = 50
            Me.columnP31_Name.MaxLength = 50
            Me.columnP32_Name.MaxLength = 50
            Me.columnP33_Name.MaxLength = 50
            Me.columnP34_Name.MaxLength = 50
            Me.columnP35_Name.MaxLength = 50
            Me.columnP36_Name.MaxLength = 50
            Me.columnP37_Name.MaxLength = 50
            Me.columnP38_Name.MaxLength = 50
            Me.columnP39_Name.MaxLength = 50
            Me.columnP40_Name.MaxLength = 50
            Me.columnP41_Name.MaxLength = 50
            Me.columnP42_Name.MaxLength = 50
            Me.columnP43_Name.MaxLength = 50
            Me.columnP44_Name.MaxLength = 50
            Me.columnP45_Name.MaxLength = 50
            Me.columnP46_Name.MaxLength = 50
            Me.columnP47_Name.MaxLength = 50
            Me.columnP48_Name.MaxLength = 50
            Me.columnP49_Name.MaxLength = 50
            Me.columnP50_Name.MaxLength = 50
            Me.columnP51_Name.MaxLength = 50
            Me.columnP52_Name.MaxLength = 50
            Me.columnP53_Name.MaxLength = 50
            Me.columnP54_Name.MaxLength = 50
            Me.columnP55_Name.MaxLength = 50
            Me.columnP56_Name.MaxLength = 50
            Me.columnP57_Name.MaxLength = 50
            Me.columnP58_Name.MaxLength = 50
            Me.columnP59_Name.MaxLength = 50
            Me.columnP60_Name.MaxLength = 50
            Me.columnP61_Name.MaxLength = 50
            Me.columnP62_Name.MaxLength = 50
            Me.columnP63_Name.MaxLength = 50
            Me.columnP64_Name.MaxLength = 50
            Me.columnP65_Name.MaxLength = 50
            Me.columnP66_Name.MaxLength = 50
            Me.columnP67_Name.MaxLength = 50
            Me.columnP68_Name.MaxLength = 50
            Me.columnP69_Name.MaxLength = 50
            Me.columnP70_Name.MaxLength = 50
            Me.columnP71_Name.MaxLength = 50
            Me.columnP72_Name.MaxLength = 50
            Me.columnP73_Name.MaxLength = 50
            Me.columnP74_Name.MaxLength = 50
            Me.columnP75_Name.MaxLength = 50
            Me.columnP76_Name.MaxLength = 50
            Me.columnP77_Name.MaxLength = 50
            Me.columnP78_Name.MaxLength = 50
            Me.columnP79_Name.MaxLength = 50
            Me.columnP80_Name.MaxLength = 50
            Me.columnP81_Name.MaxLength = 50
            Me.columnP82_Name.MaxLength = 50
            Me.columnP83_Name.MaxLength = 50
            Me.columnP84_Name.MaxLength = 50
            Me.columnP85_Name.MaxLength = 50
            Me.columnP86_Name.MaxLength = 50
            Me.columnP87_Name.MaxLength = 50
            Me.columnP88_Name.MaxLength = 50
            Me.columnP89_Name.MaxLength = 50
            Me.columnP90_Name.MaxLength = 50
            Me.columnP91_Name.MaxLength = 50
            Me.columnP92_Name.MaxLength = 50
            Me.columnP93_Name.MaxLength = 50
            Me.columnP94_Name.MaxLength = 50
            Me.columnP95_Name.MaxLength = 50
            Me.columnP96_Name.MaxLength = 50
            Me.columnP97_Name.MaxLength = 50
            Me.columnP98_Name.MaxLength = 50
            Me.columnP99_Name.MaxLength = 50
            Me.columnP100_Name.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTablePointNameRow() As TablePointNameRow
            Return CType(Me.NewRow,TablePointNameRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TablePointNameRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TablePointNameRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TablePointNameRowChanged(Me, New TablePointNameRowChangeEvent(CType(e.Row,TablePointNameRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TablePointNameRowChanging(Me, New TablePointNameRowChangeEvent(CType(e.Row,TablePointNameRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TablePointNameRowDeleted(Me, New TablePointNameRowChangeEvent(CType(e.Row,TablePointNameRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TablePointNameRowDeleting(Me, New TablePointNameRowChangeEvent(CType(e.Row,TablePointNameRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTablePointNameRow(ByVal row As TablePointNameRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Database1DataSet1 = New Database1DataSet1()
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
            attribute2.FixedValue = "TablePointNameDataTable"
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
    
End Class
