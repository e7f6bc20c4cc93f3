Partial Public Class Database1DataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TablePointIDDataTable
        Inherits Global.System.Data.TypedTableBase(Of TablePointIDRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnP1_ID = MyBase.Columns("P1_ID")
            Me.columnP2_ID = MyBase.Columns("P2_ID")
            Me.columnP3_ID = MyBase.Columns("P3_ID")
            Me.columnP4_ID = MyBase.Columns("P4_ID")
            Me.columnP5_ID = MyBase.Columns("P5_ID")
            Me.columnP6_ID = MyBase.Columns("P6_ID")
            Me.columnP7_ID = MyBase.Columns("P7_ID")
            Me.columnP8_ID = MyBase.Columns("P8_ID")
            Me.columnP9_ID = MyBase.Columns("P9_ID")
            Me.columnP10_ID = MyBase.Columns("P10_ID")
            Me.columnP11_ID = MyBase.Columns("P11_ID")
            Me.columnP12_ID = MyBase.Columns("P12_ID")
            Me.columnP13_ID = MyBase.Columns("P13_ID")
            Me.columnP14_ID = MyBase.Columns("P14_ID")
            Me.columnP15_ID = MyBase.Columns("P15_ID")
            Me.columnP16_ID = MyBase.Columns("P16_ID")
            Me.columnP17_ID = MyBase.Columns("P17_ID")
            Me.columnP18_ID = MyBase.Columns("P18_ID")
            Me.columnP19_ID = MyBase.Columns("P19_ID")
            Me.columnP20_ID = MyBase.Columns("P20_ID")
            Me.columnP21_ID = MyBase.Columns("P21_ID")
            Me.columnP22_ID = MyBase.Columns("P22_ID")
            Me.columnP23_ID = MyBase.Columns("P23_ID")
            Me.columnP24_ID = MyBase.Columns("P24_ID")
            Me.columnP25_ID = MyBase.Columns("P25_ID")
            Me.columnP26_ID = MyBase.Columns("P26_ID")
            Me.columnP27_ID = MyBase.Columns("P27_ID")
            Me.columnP28_ID = MyBase.Columns("P28_ID")
            Me.columnP29_ID = MyBase.Columns("P29_ID")
            Me.columnP30_ID = MyBase.Columns("P30_ID")
            Me.columnP31_ID = MyBase.Columns("P31_ID")
            Me.columnP32_ID = MyBase.Columns("P32_ID")
            Me.columnP33_ID = MyBase.Columns("P33_ID")
            Me.columnP34_ID = MyBase.Columns("P34_ID")
            Me.columnP35_ID = MyBase.Columns("P35_ID")
            Me.columnP36_ID = MyBase.Columns("P36_ID")
            Me.columnP37_ID = MyBase.Columns("P37_ID")
            Me.columnP38_ID = MyBase.Columns("P38_ID")
            Me.columnP39_ID = MyBase.Columns("P39_ID")
            Me.columnP40_ID = MyBase.Columns("P40_ID")
            Me.columnP41_ID = MyBase.Columns("P41_ID")
            Me.columnP42_ID = MyBase.Columns("P42_ID")
            Me.columnP43_ID = MyBase.Columns("P43_ID")
            Me.columnP44_ID = MyBase.Columns("P44_ID")
            Me.columnP45_ID = MyBase.Columns("P45_ID")
            Me.columnP46_ID = MyBase.Columns("P46_ID")
            Me.columnP47_ID = MyBase.Columns("P47_ID")
            Me.columnP48_ID = MyBase.Columns("P48_ID")
            Me.columnP49_ID = MyBase.Columns("P49_ID")
            Me.columnP50_ID = MyBase.Columns("P50_ID")
            Me.columnP51_ID = MyBase.Columns("P51_ID")
            Me.columnP52_ID = MyBase.Columns("P52_ID")
            Me.columnP53_ID = MyBase.Columns("P53_ID")
            Me.columnP54_ID = MyBase.Columns("P54_ID")
            Me.columnP55_ID = MyBase.Columns("P55_ID")
            Me.columnP56_ID = MyBase.Columns("P56_ID")
            Me.columnP57_ID = MyBase.Columns("P57_ID")
            Me.columnP58_ID = MyBase.Columns("P58_ID")
            Me.columnP59_ID = MyBase.Columns("P59_ID")
            Me.columnP60_ID = MyBase.Columns("P60_ID")
            Me.columnP61_ID = MyBase.Columns("P61_ID")
            Me.columnP62_ID = MyBase.Columns("P62_ID")
            Me.columnP63_ID = MyBase.Columns("P63_ID")
            Me.columnP64_ID = MyBase.Columns("P64_ID")
            Me.columnP65_ID = MyBase.Columns("P65_ID")
            Me.columnP66_ID = MyBase.Columns("P66_ID")
            Me.columnP67_ID = MyBase.Columns("P67_ID")
            Me.columnP68_ID = MyBase.Columns("P68_ID")
            Me.columnP69_ID = MyBase.Columns("P69_ID")
            Me.columnP70_ID = MyBase.Columns("P70_ID")
            Me.columnP71_ID = MyBase.Columns("P71_ID")
            Me.columnP72_ID = MyBase.Columns("P72_ID")
            Me.columnP73_ID = MyBase.Columns("P73_ID")
            Me.columnP74_ID = MyBase.Columns("P74_ID")
            Me.columnP75_ID = MyBase.Columns("P75_ID")
            Me.columnP76_ID = MyBase.Columns("P76_ID")
            Me.columnP77_ID = MyBase.Columns("P77_ID")
            Me.columnP78_ID = MyBase.Columns("P78_ID")
            Me.columnP79_ID = MyBase.Columns("P79_ID")
            Me.columnP80_ID = MyBase.Columns("P80_ID")
            Me.columnP81_ID = MyBase.Columns("P81_ID")
            Me.columnP82_ID = MyBase.Columns("P82_ID")
            Me.columnP83_ID = MyBase.Columns("P83_ID")
            Me.columnP84_ID = MyBase.Columns("P84_ID")
            Me.columnP85_ID = MyBase.Columns("P85_ID")
            Me.columnP86_ID = MyBase.Columns("P86_ID")
            Me.columnP87_ID = MyBase.Columns("P87_ID")
            Me.columnP88_ID = MyBase.Columns("P88_ID")
            Me.columnP89_ID = MyBase.Columns("P89_ID")
            Me.columnP90_ID = MyBase.Columns("P90_ID")
            Me.columnP91_ID = MyBase.Columns("P91_ID")
            Me.columnP92_ID = MyBase.Columns("P92_ID")
            Me.columnP93_ID = MyBase.Columns("P93_ID")
            Me.columnP94_ID = MyBase.Columns("P94_ID")
            Me.columnP95_ID = MyBase.Columns("P95_ID")
            Me.columnP96_ID = MyBase.Columns("P96_ID")
            Me.columnP97_ID = MyBase.Columns("P97_ID")
            Me.columnP98_ID = MyBase.Columns("P98_ID")
            Me.columnP99_ID = MyBase.Columns("P99_ID")
            Me.columnP100_ID = MyBase.Columns("P100_ID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnP1_ID = New Global.System.Data.DataColumn("P1_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_ID)
            Me.columnP2_ID = New Global.System.Data.DataColumn("P2_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2_ID)
            Me.columnP3_ID = New Global.System.Data.DataColumn("P3_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP3_ID)
            Me.columnP4_ID = New Global.System.Data.DataColumn("P4_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP4_ID)
            Me.columnP5_ID = New Global.System.Data.DataColumn("P5_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP5_ID)
            Me.columnP6_ID = New Global.System.Data.DataColumn("P6_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP6_ID)
            Me.columnP7_ID = New Global.System.Data.DataColumn("P7_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP7_ID)
            Me.columnP8_ID = New Global.System.Data.DataColumn("P8_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP8_ID)
            Me.columnP9_ID = New Global.System.Data.DataColumn("P9_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP9_ID)
            Me.columnP10_ID = New Global.System.Data.DataColumn("P10_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP10_ID)
            Me.columnP11_ID = New Global.System.Data.DataColumn("P11_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP11_ID)
            Me.columnP12_ID = New Global.System.Data.DataColumn("P12_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP12_ID)
            Me.columnP13_ID = New Global.System.Data.DataColumn("P13_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP13_ID)
            Me.columnP14_ID = New Global.System.Data.DataColumn("P14_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP14_ID)
            Me.columnP15_ID = New Global.System.Data.DataColumn("P15_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP15_ID)
            Me.columnP16_ID = New Global.System.Data.DataColumn("P16_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP16_ID)
            Me.columnP17_ID = New Global.System.Data.DataColumn("P17_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP17_ID)
            Me.columnP18_ID = New Global.System.Data.DataColumn("P18_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP18_ID)
            Me.columnP19_ID = New Global.System.Data.DataColumn("P19_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP19_ID)
            Me.columnP20_ID = New Global.System.Data.DataColumn("P20_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP20_ID)
            Me.columnP21_ID = New Global.System.Data.DataColumn("P21_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP21_ID)
            Me.columnP22_ID = New Global.System.Data.DataColumn("P22_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP22_ID)
            Me.columnP23_ID = New Global.System.Data.DataColumn("P23_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP23_ID)
            Me.columnP24_ID = New Global.System.Data.DataColumn("P24_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP24_ID)
            Me.columnP25_ID = New Global.System.Data.DataColumn("P25_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP25_ID)
            Me.columnP26_ID = New Global.System.Data.DataColumn("P26_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP26_ID)
            Me.columnP27_ID = New Global.System.Data.DataColumn("P27_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP27_ID)
            Me.columnP28_ID = New Global.System.Data.DataColumn("P28_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP28_ID)
            Me.columnP29_ID = New Global.System.Data.DataColumn("P29_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP29_ID)
            Me.columnP30_ID = New Global.System.Data.DataColumn("P30_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP30_ID)
            Me.columnP31_ID = New Global.System.Data.DataColumn("P31_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP31_ID)
            Me.columnP32_ID = New Global.System.Data.DataColumn("P32_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP32_ID)
            Me.columnP33_ID = New Global.System.Data.DataColumn("P33_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP33_ID)
            Me.columnP34_ID = New Global.System.Data.DataColumn("P34_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP34_ID)
            Me.columnP35_ID = New Global.System.Data.DataColumn("P35_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP35_ID)
            Me.columnP36_ID = New Global.System.Data.DataColumn("P36_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP36_ID)
            Me.columnP37_ID = New Global.System.Data.DataColumn("P37_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP37_ID)
            Me.columnP38_ID = New Global.System.Data.DataColumn("P38_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP38_ID)
            Me.columnP39_ID = New Global.System.Data.DataColumn("P39_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP39_ID)
            Me.columnP40_ID = New Global.System.Data.DataColumn("P40_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP40_ID)
            Me.columnP41_ID = New Global.System.Data.DataColumn("P41_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP41_ID)
            Me.columnP42_ID = New Global.System.Data.DataColumn("P42_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP42_ID)
            Me.columnP43_ID = New Global.System.Data.DataColumn("P43_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP43_ID)
            Me.columnP44_ID = New Global.System.Data.DataColumn("P44_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP44_ID)
            Me.columnP45_ID = New Global.System.Data.DataColumn("P45_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP45_ID)
            Me.columnP46_ID = New Global.System.Data.DataColumn("P46_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP46_ID)
            Me.columnP47_ID = New Global.System.Data.DataColumn("P47_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP47_ID)
            Me.columnP48_ID = New Global.System.Data.DataColumn("P48_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP48_ID)
            Me.columnP49_ID = New Global.System.Data.DataColumn("P49_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP49_ID)
            Me.columnP50_ID = New Global.System.Data.DataColumn("P50_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP50_ID)
            Me.columnP51_ID = New Global.System.Data.DataColumn("P51_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP51_ID)
            Me.columnP52_ID = New Global.System.Data.DataColumn("P52_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP52_ID)
            Me.columnP53_ID = New Global.System.Data.DataColumn("P53_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP53_ID)
            Me.columnP54_ID = New Global.System.Data.DataColumn("P54_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP54_ID)
            Me.columnP55_ID = New Global.System.Data.DataColumn("P55_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP55_ID)
            Me.columnP56_ID = New Global.System.Data.DataColumn("P56_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP56_ID)
            Me.columnP57_ID = New Global.System.Data.DataColumn("P57_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP57_ID)
            Me.columnP58_ID = New Global.System.Data.DataColumn("P58_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP58_ID)
            Me.columnP59_ID = New Global.System.Data.DataColumn("P59_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP59_ID)
            Me.columnP60_ID = New Global.System.Data.DataColumn("P60_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP60_ID)
            Me.columnP61_ID = New Global.System.Data.DataColumn("P61_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP61_ID)
            Me.columnP62_ID = New Global.System.Data.DataColumn("P62_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP62_ID)
            Me.columnP63_ID = New Global.System.Data.DataColumn("P63_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP63_ID)
            Me.columnP64_ID = New Global.System.Data.DataColumn("P64_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP64_ID)
            Me.columnP65_ID = New Global.System.Data.DataColumn("P65_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP65_ID)
            Me.columnP66_ID = New Global.System.Data.DataColumn("P66_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP66_ID)
            Me.columnP67_ID = New Global.System.Data.DataColumn("P67_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP67_ID)
            Me.columnP68_ID = New Global.System.Data.DataColumn("P68_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP68_ID)
            Me.columnP69_ID = New Global.System.Data.DataColumn("P69_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP69_ID)
            Me.columnP70_ID = New Global.System.Data.DataColumn("P70_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP70_ID)
            Me.columnP71_ID = New Global.System.Data.DataColumn("P71_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP71_ID)
            Me.columnP72_ID = New Global.System.Data.DataColumn("P72_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP72_ID)
            Me.columnP73_ID = New Global.System.Data.DataColumn("P73_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP73_ID)
            Me.columnP74_ID = New Global.System.Data.DataColumn("P74_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP74_ID)
            Me.columnP75_ID = New Global.System.Data.DataColumn("P75_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP75_ID)
            Me.columnP76_ID = New Global.System.Data.DataColumn("P76_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP76_ID)
            Me.columnP77_ID = New Global.System.Data.DataColumn("P77_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP77_ID)
            Me.columnP78_ID = New Global.System.Data.DataColumn("P78_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP78_ID)
            Me.columnP79_ID = New Global.System.Data.DataColumn("P79_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP79_ID)
            Me.columnP80_ID = New Global.System.Data.DataColumn("P80_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP80_ID)
            Me.columnP81_ID = New Global.System.Data.DataColumn("P81_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP81_ID)
            Me.columnP82_ID = New Global.System.Data.DataColumn("P82_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP82_ID)
            Me.columnP83_ID = New Global.System.Data.DataColumn("P83_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP83_ID)
            Me.columnP84_ID = New Global.System.Data.DataColumn("P84_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP84_ID)
            Me.columnP85_ID = New Global.System.Data.DataColumn("P85_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP85_ID)
            Me.columnP86_ID = New Global.System.Data.DataColumn("P86_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP86_ID)
            Me.columnP87_ID = New Global.System.Data.DataColumn("P87_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP87_ID)
            Me.columnP88_ID = New Global.System.Data.DataColumn("P88_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP88_ID)
            Me.columnP89_ID = New Global.System.Data.DataColumn("P89_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP89_ID)
            Me.columnP90_ID = New Global.System.Data.DataColumn("P90_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP90_ID)
            Me.columnP91_ID = New Global.System.Data.DataColumn("P91_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP91_ID)
            Me.columnP92_ID = New Global.System.Data.DataColumn("P92_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP92_ID)
            Me.columnP93_ID = New Global.System.Data.DataColumn("P93_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP93_ID)
            Me.columnP94_ID = New Global.System.Data.DataColumn("P94_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP94_ID)
            Me.columnP95_ID = New Global.System.Data.DataColumn("P95_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP95_ID)
            Me.columnP96_ID = New Global.System.Data.DataColumn("P96_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP96_ID)
            Me.columnP97_ID = New Global.System.Data.DataColumn("P97_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP97_ID)
            Me.columnP98_ID = New Global.System.Data.DataColumn("P98_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP98_ID)
            Me.columnP99_ID = New Global.System.Data.DataColumn("P99_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP99_ID)
            Me.columnP100_ID = New Global.System.Data.DataColumn("P100_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP100_ID)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTablePointIDRow() As TablePointIDRow
            Return CType(Me.NewRow,TablePointIDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TablePointIDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TablePointIDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TablePointIDRowChanged(Me, New TablePointIDRowChangeEvent(CType(e.Row,TablePointIDRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TablePointIDRowChanging(Me, New TablePointIDRowChangeEvent(CType(e.Row,TablePointIDRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TablePointIDRowDeleted(Me, New TablePointIDRowChangeEvent(CType(e.Row,TablePointIDRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TablePointIDRowDeleting(Me, New TablePointIDRowChangeEvent(CType(e.Row,TablePointIDRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTablePointIDRow(ByVal row As TablePointIDRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Database1DataSet2 = New Database1DataSet2()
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
            attribute2.FixedValue = "TablePointIDDataTable"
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
