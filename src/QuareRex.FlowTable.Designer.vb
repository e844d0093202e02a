Option Strict Off
Option Explicit On

Partial Public Class QuareRex
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FlowDataTable
        Inherits Global.System.Data.TypedTableBase(Of FlowRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Flow"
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
        Public ReadOnly Property measurement_start_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmeasurement_start_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property measurement_end_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmeasurement_end_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property location_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlocation_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sys_sample_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsys_sample_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property flow_methodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnflow_method
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property depthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndepth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property depth_unitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndepth_unit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gaugeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngauge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gauge_unitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngauge_unit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property widthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwidth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property width_unitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwidth_unit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property velocityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvelocity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property velocity_unitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvelocity_unit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pressureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpressure
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pressure_unitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpressure_unit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property instant_flowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninstant_flow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property instant_flow_unitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninstant_flow_unit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property average_flowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaverage_flow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property average_flow_unitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaverage_flow_unit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cumulative_flowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncumulative_flow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cumulative_flow_unitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncumulative_flow_unit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property technicianColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntechnician
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property equipment_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnequipment_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property equipment_rolloverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnequipment_rollover
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property remarkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnremark
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property power_coefficient_aColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpower_coefficient_a
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property power_coefficient_bColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpower_coefficient_b
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property y_intercept_cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columny_intercept_c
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As FlowRow
            Get
                Return CType(Me.Rows(index),FlowRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FlowRowChanging As FlowRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FlowRowChanged As FlowRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FlowRowDeleting As FlowRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FlowRowDeleted As FlowRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddFlowRow(ByVal row As FlowRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddFlowRow( _
                    ByVal measurement_start_date As Date,  _
                    ByVal measurement_end_date As Date,  _
                    ByVal location_code As String,  _
                    ByVal sys_sample_code As String,  _
                    ByVal flow_method As String,  _
                    ByVal depth As Decimal,  _
                    ByVal depth_unit As String,  _
                    ByVal gauge As Decimal,  _
                    ByVal gauge_unit As String,  _
                    ByVal width As Decimal,  _
                    ByVal width_unit As String,  _
                    ByVal velocity As Decimal,  _
                    ByVal velocity_unit As String,  _
                    ByVal pressure As Decimal,  _
                    ByVal pressure_unit As String,  _
                    ByVal instant_flow As Decimal,  _
                    ByVal instant_flow_unit As String,  _
                    ByVal average_flow As Decimal,  _
                    ByVal average_flow_unit As String,  _
                    ByVal cumulative_flow As Decimal,  _
                    ByVal cumulative_flow_unit As String,  _
                    ByVal technician As String,  _
                    ByVal equipment_code As String,  _
                    ByVal equipment_rollover As String,  _
                    ByVal remark As String,  _
                    ByVal power_coefficient_a As Decimal,  _
                    ByVal power_coefficient_b As Decimal,  _
                    ByVal y_intercept_c As Decimal) As FlowRow
            Dim rowFlowRow As FlowRow = CType(Me.NewRow,FlowRow)
            Dim columnValuesArray() As Object = New Object() {measurement_start_date, measurement_end_date, location_code, sys_sample_code, flow_method, depth, depth_unit, gauge, gauge_unit, width, width_unit, velocity, velocity_unit, pressure, pressure_unit, instant_flow, instant_flow_unit, average_flow, average_flow_unit, cumulative_flow, cumulative_flow_unit, technician, equipment_code, equipment_rollover, remark, power_coefficient_a, power_coefficient_b, y_intercept_c}
            rowFlowRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFlowRow)
            Return rowFlowRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FlowDataTable = CType(MyBase.Clone,FlowDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FlowDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnmeasurement_start_date = MyBase.Columns("measurement_start_date")
            Me.columnmeasurement_end_date = MyBase.Columns("measurement_end_date")
            Me.columnlocation_code = MyBase.Columns("location_code")
            Me.columnsys_sample_code = MyBase.Columns("sys_sample_code")
            Me.columnflow_method = MyBase.Columns("flow_method")
            Me.columndepth = MyBase.Columns("depth")
            Me.columndepth_unit = MyBase.Columns("depth_unit")
            Me.columngauge = MyBase.Columns("gauge")
            Me.columngauge_unit = MyBase.Columns("gauge_unit")
            Me.columnwidth = MyBase.Columns("width")
            Me.columnwidth_unit = MyBase.Columns("width_unit")
            Me.columnvelocity = MyBase.Columns("velocity")
            Me.columnvelocity_unit = MyBase.Columns("velocity_unit")
            Me.columnpressure = MyBase.Columns("pressure")
            Me.columnpressure_unit = MyBase.Columns("pressure_unit")
            Me.columninstant_flow = MyBase.Columns("instant_flow")
            Me.columninstant_flow_unit = MyBase.Columns("instant_flow_unit")
            Me.columnaverage_flow = MyBase.Columns("average_flow")
            Me.columnaverage_flow_unit = MyBase.Columns("average_flow_unit")
            Me.columncumulative_flow = MyBase.Columns("cumulative_flow")
            Me.columncumulative_flow_unit = MyBase.Columns("cumulative_flow_unit")
            Me.columntechnician = MyBase.Columns("technician")
            Me.columnequipment_code = MyBase.Columns("equipment_code")
            Me.columnequipment_rollover = MyBase.Columns("equipment_rollover")
            Me.columnremark = MyBase.Columns("remark")
            Me.columnpower_coefficient_a = MyBase.Columns("power_coefficient_a")
            Me.columnpower_coefficient_b = MyBase.Columns("power_coefficient_b")
            Me.columny_intercept_c = MyBase.Columns("y_intercept_c")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnmeasurement_start_date = New Global.System.Data.DataColumn("measurement_start_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmeasurement_start_date)
            Me.columnmeasurement_end_date = New Global.System.Data.DataColumn("measurement_end_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmeasurement_end_date)
            Me.columnlocation_code = New Global.System.Data.DataColumn("location_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlocation_code)
            Me.columnsys_sample_code = New Global.System.Data.DataColumn("sys_sample_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsys_sample_code)
            Me.columnflow_method = New Global.System.Data.DataColumn("flow_method", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnflow_method)
            Me.columndepth = New Global.System.Data.DataColumn("depth", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndepth)
            Me.columndepth_unit = New Global.System.Data.DataColumn("depth_unit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndepth_unit)
            Me.columngauge = New Global.System.Data.DataColumn("gauge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngauge)
            Me.columngauge_unit = New Global.System.Data.DataColumn("gauge_unit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngauge_unit)
            Me.columnwidth = New Global.System.Data.DataColumn("width", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwidth)
            Me.columnwidth_unit = New Global.System.Data.DataColumn("width_unit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwidth_unit)
            Me.columnvelocity = New Global.System.Data.DataColumn("velocity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvelocity)
            Me.columnvelocity_unit = New Global.System.Data.DataColumn("velocity_unit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvelocity_unit)
            Me.columnpressure = New Global.System.Data.DataColumn("pressure", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpressure)
            Me.columnpressure_unit = New Global.System.Data.DataColumn("pressure_unit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpressure_unit)
            Me.columninstant_flow = New Global.System.Data.DataColumn("instant_flow", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninstant_flow)
            Me.columninstant_flow_unit = New Global.System.Data.DataColumn("instant_flow_unit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninstant_flow_unit)
            Me.columnaverage_flow = New Global.System.Data.DataColumn("average_flow", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaverage_flow)
            Me.columnaverage_flow_unit = New Global.System.Data.DataColumn("average_flow_unit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaverage_flow_unit)
            Me.columncumulative_flow = New Global.System.Data.DataColumn("cumulative_flow", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncumulative_flow)
            Me.columncumulative_flow_unit = New Global.System.Data.DataColumn("cumulative_flow_unit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncumulative_flow_unit)
            Me.columntechnician = New Global.System.Data.DataColumn("technician", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntechnician)
            Me.columnequipment_code = New Global.System.Data.DataColumn("equipment_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnequipment_code)
            Me.columnequipment_rollover = New Global.System.Data.DataColumn("equipment_rollover", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnequipment_rollover)
            Me.columnremark = New Global.System.Data.DataColumn("remark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnremark)
            Me.columnpower_coefficient_a = New Global.System.Data.DataColumn("power_coefficient_a", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpower_coefficient_a)
            Me.columnpower_coefficient_b = New Global.System.Data.DataColumn("power_coefficient_b", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpower_coefficient_b)
            Me.columny_intercept_c = New Global.System.Data.DataColumn("y_intercept_c", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columny_intercept_c)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_Flow", New Global.System.Data.DataColumn() {Me.columnlocation_code, Me.columnmeasurement_start_date}, false))
            Me.columnmeasurement_start_date.AllowDBNull = false
            Me.columnlocation_code.AllowDBNull = false
            Me.columnlocation_code.MaxLength = 20
            Me.columnsys_sample_code.MaxLength = 40
            Me.columnflow_method.MaxLength = 60
            Me.columndepth_unit.MaxLength = 15
            Me.columngauge_unit.MaxLength = 15
            Me.columnwidth_unit.MaxLength = 15
            Me.columnvelocity_unit.MaxLength = 15
            Me.columnpressure_unit.MaxLength = 15
            Me.columninstant_flow_unit.MaxLength = 15
            Me.columnaverage_flow_unit.MaxLength = 15
            Me.columncumulative_flow_unit.MaxLength = 15
            Me.columntechnician.MaxLength = 60
            Me.columnequipment_code.MaxLength = 60
            Me.columnequipment_rollover.MaxLength = 20
            Me.columnremark.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewFlowRow() As FlowRow
            Return CType(Me.NewRow,FlowRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FlowRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FlowRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FlowRowChangedEvent) Is Nothing) Then
                RaiseEvent FlowRowChanged(Me, New FlowRowChangeEvent(CType(e.Row,FlowRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FlowRowChangingEvent) Is Nothing) Then
                RaiseEvent FlowRowChanging(Me, New FlowRowChangeEvent(CType(e.Row,FlowRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FlowRowDeletedEvent) Is Nothing) Then
                RaiseEvent FlowRowDeleted(Me, New FlowRowChangeEvent(CType(e.Row,FlowRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FlowRowDeletingEvent) Is Nothing) Then
                RaiseEvent FlowRowDeleting(Me, New FlowRowChangeEvent(CType(e.Row,FlowRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveFlowRow(ByVal row As FlowRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
