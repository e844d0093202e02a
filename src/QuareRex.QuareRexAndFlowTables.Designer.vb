Partial Public Class QuareRex
    Inherits Global.System.Data.DataSet
    
    Partial Public Class QuareRexDataTable
        Inherits Global.System.Data.TypedTableBase(Of QuareRexRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event QuareRexRowChanged As QuareRexRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event QuareRexRowDeleting As QuareRexRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event QuareRexRowDeleted As QuareRexRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddQuareRexRow(ByVal row As QuareRexRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddQuareRexRow( _
                    ByVal facility_code As String,  _
                    ByVal Sample_Name As String,  _
                    ByVal Sys_Sample_Code As String,  _
                    ByVal Sample_Date As Date,  _
                    ByVal Sample_Time As Date,  _
                    ByVal Analysis_Location As String,  _
                    ByVal Lab_Name_Code As String,  _
                    ByVal Lab_Sample_Id As String,  _
                    ByVal Sample_Type_Code As String,  _
                    ByVal Lab_Del_Group As String,  _
                    ByVal Lab_Batch_Number As String,  _
                    ByVal Lab_Anl_Method_Name As String,  _
                    ByVal Cas_Rn As String,  _
                    ByVal Chemical_Name As String,  _
                    ByVal Result_Value As String,  _
                    ByVal Lab_Qualifiers As String,  _
                    ByVal Result_Unit As String,  _
                    ByVal Result_Type_Code As String,  _
                    ByVal Detect_Flag As String,  _
                    ByVal Reporting_Detection_Limit As Decimal,  _
                    ByVal Dilution_Factor As Decimal,  _
                    ByVal Sample_Matrix_Code As String,  _
                    ByVal Total_or_Dissolved As String,  _
                    ByVal Basis As String,  _
                    ByVal Analysis_Date As Date,  _
                    ByVal Analysis_Time As Date,  _
                    ByVal Method_Detection_Limit As String,  _
                    ByVal Lab_Prep_Method_Name As String,  _
                    ByVal Prep_Date As Date,  _
                    ByVal Prep_Time As Date,  _
                    ByVal Test_Batch_ID As String,  _
                    ByVal Result_Error As String,  _
                    ByVal TIC_Retention_Time As String,  _
                    ByVal QC_Level As String,  _
                    ByVal Comment As String,  _
                    ByVal parent_sample_code As String,  _
                    ByVal sys_loc_code As String,  _
                    ByVal subfacility_code As String,  _
                    ByVal survey_type As String,  _
                    ByVal survey_date As Date,  _
                    ByVal category As String,  _
                    ByVal observ_number As String) As QuareRexRow
            Dim rowQuareRexRow As QuareRexRow = CType(Me.NewRow,QuareRexRow)
            Dim columnValuesArray() As Object = New Object() {facility_code, Sample_Name, Sys_Sample_Code, Sample_Date, Sample_Time, Analysis_Location, Lab_Name_Code, Lab_Sample_Id, Sample_Type_Code, Lab_Del_Group, Lab_Batch_Number, Lab_Anl_Method_Name, Cas_Rn, Chemical_Name, Result_Value, Lab_Qualifiers, Result_Unit, Result_Type_Code, Detect_Flag, Reporting_Detection_Limit, Dilution_Factor, Sample_Matrix_Code, Total_or_Dissolved, Basis, Analysis_Date, Analysis_Time, Method_Detection_Limit, Lab_Prep_Method_Name, Prep_Date, Prep_Time, Test_Batch_ID, Result_Error, TIC_Retention_Time, QC_Level, Comment, parent_sample_code, sys_loc_code, subfacility_code, survey_type, survey_date, category, observ_number}
            rowQuareRexRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowQuareRexRow)
            Return rowQuareRexRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As QuareRexDataTable = CType(MyBase.Clone,QuareRexDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New QuareRexDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnfacility_code = MyBase.Columns("facility_code")
            Me.columnSample_Name = MyBase.Columns("Sample_Name")
            Me.columnSys_Sample_Code = MyBase.Columns("Sys_Sample_Code")
            Me.columnSample_Date = MyBase.Columns("Sample_Date")
            Me.columnSample_Time = MyBase.Columns("Sample_Time")
            Me.columnAnalysis_Location = MyBase.Columns("Analysis_Location")
            Me.columnLab_Name_Code = MyBase.Columns("Lab_Name_Code")
            Me.columnLab_Sample_Id = MyBase.Columns("Lab_Sample_Id")
            Me.columnSample_Type_Code = MyBase.Columns("Sample_Type_Code")
            Me.columnLab_Del_Group = MyBase.Columns("Lab_Del_Group")
            Me.columnLab_Batch_Number = MyBase.Columns("Lab_Batch_Number")
            Me.columnLab_Anl_Method_Name = MyBase.Columns("Lab_Anl_Method_Name")
            Me.columnCas_Rn = MyBase.Columns("Cas_Rn")
            Me.columnChemical_Name = MyBase.Columns("Chemical_Name")
            Me.columnResult_Value = MyBase.Columns("Result_Value")
            Me.columnLab_Qualifiers = MyBase.Columns("Lab_Qualifiers")
            Me.columnResult_Unit = MyBase.Columns("Result_Unit")
            Me.columnResult_Type_Code = MyBase.Columns("Result_Type_Code")
            Me.columnDetect_Flag = MyBase.Columns("Detect_Flag")
            Me.columnReporting_Detection_Limit = MyBase.Columns("Reporting_Detection_Limit")
            Me.columnDilution_Factor = MyBase.Columns("Dilution_Factor")
            Me.columnSample_Matrix_Code = MyBase.Columns("Sample_Matrix_Code")
            Me.columnTotal_or_Dissolved = MyBase.Columns("Total_or_Dissolved")
            Me.columnBasis = MyBase.Columns("Basis")
            Me.columnAnalysis_Date = MyBase.Columns("Analysis_Date")
            Me.columnAnalysis_Time = MyBase.Columns("Analysis_Time")
            Me.columnMethod_Detection_Limit = MyBase.Columns("Method_Detection_Limit")
            Me.columnLab_Prep_Method_Name = MyBase.Columns("Lab_Prep_Method_Name")
            Me.columnPrep_Date = MyBase.Columns("Prep_Date")
            Me.columnPrep_Time = MyBase.Columns("Prep_Time")
            Me.columnTest_Batch_ID = MyBase.Columns("Test_Batch_ID")
            Me.columnResult_Error = MyBase.Columns("Result_Error")
            Me.columnTIC_Retention_Time = MyBase.Columns("TIC_Retention_Time")
            Me.columnQC_Level = MyBase.Columns("QC_Level")
            Me.columnComment = MyBase.Columns("Comment")
            Me.columnparent_sample_code = MyBase.Columns("parent_sample_code")
            Me.columnsys_loc_code = MyBase.Columns("sys_loc_code")
            Me.columnsubfacility_code = MyBase.Columns("subfacility_code")
            Me.columnsurvey_type = MyBase.Columns("survey_type")
            Me.columnsurvey_date = MyBase.Columns("survey_date")
            Me.columncategory = MyBase.Columns("category")
            Me.columnobserv_number = MyBase.Columns("observ_number")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnfacility_code = New Global.System.Data.DataColumn("facility_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfacility_code)
            Me.columnSample_Name = New Global.System.Data.DataColumn("Sample_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSample_Name)
            Me.columnSys_Sample_Code = New Global.System.Data.DataColumn("Sys_Sample_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSys_Sample_Code)
            Me.columnSample_Date = New Global.System.Data.DataColumn("Sample_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSample_Date)
            Me.columnSample_Time = New Global.System.Data.DataColumn("Sample_Time", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSample_Time)
            Me.columnAnalysis_Location = New Global.System.Data.DataColumn("Analysis_Location", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnalysis_Location)
            Me.columnLab_Name_Code = New Global.System.Data.DataColumn("Lab_Name_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLab_Name_Code)
            Me.columnLab_Sample_Id = New Global.System.Data.DataColumn("Lab_Sample_Id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLab_Sample_Id)
            Me.columnSample_Type_Code = New Global.System.Data.DataColumn("Sample_Type_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSample_Type_Code)
            Me.columnLab_Del_Group = New Global.System.Data.DataColumn("Lab_Del_Group", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLab_Del_Group)
            Me.columnLab_Batch_Number = New Global.System.Data.DataColumn("Lab_Batch_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLab_Batch_Number)
            Me.columnLab_Anl_Method_Name = New Global.System.Data.DataColumn("Lab_Anl_Method_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLab_Anl_Method_Name)
            Me.columnCas_Rn = New Global.System.Data.DataColumn("Cas_Rn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCas_Rn)
            Me.columnChemical_Name = New Global.System.Data.DataColumn("Chemical_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChemical_Name)
            Me.columnResult_Value = New Global.System.Data.DataColumn("Result_Value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResult_Value)
            Me.columnLab_Qualifiers = New Global.System.Data.DataColumn("Lab_Qualifiers", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLab_Qualifiers)
            Me.columnResult_Unit = New Global.System.Data.DataColumn("Result_Unit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResult_Unit)
            Me.columnResult_Type_Code = New Global.System.Data.DataColumn("Result_Type_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResult_Type_Code)
            Me.columnDetect_Flag = New Global.System.Data.DataColumn("Detect_Flag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetect_Flag)
            Me.columnReporting_Detection_Limit = New Global.System.Data.DataColumn("Reporting_Detection_Limit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReporting_Detection_Limit)
            Me.columnDilution_Factor = New Global.System.Data.DataColumn("Dilution_Factor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDilution_Factor)
            Me.columnSample_Matrix_Code = New Global.System.Data.DataColumn("Sample_Matrix_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSample_Matrix_Code)
            Me.columnTotal_or_Dissolved = New Global.System.Data.DataColumn("Total_or_Dissolved", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_or_Dissolved)
            Me.columnBasis = New Global.System.Data.DataColumn("Basis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBasis)
            Me.columnAnalysis_Date = New Global.System.Data.DataColumn("Analysis_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnalysis_Date)
            Me.columnAnalysis_Time = New Global.System.Data.DataColumn("Analysis_Time", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnalysis_Time)
            Me.columnMethod_Detection_Limit = New Global.System.Data.DataColumn("Method_Detection_Limit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethod_Detection_Limit)
            Me.columnLab_Prep_Method_Name = New Global.System.Data.DataColumn("Lab_Prep_Method_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLab_Prep_Method_Name)
            Me.columnPrep_Date = New Global.System.Data.DataColumn("Prep_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrep_Date)
            Me.columnPrep_Time = New Global.System.Data.DataColumn("Prep_Time", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrep_Time)
            Me.columnTest_Batch_ID = New Global.System.Data.DataColumn("Test_Batch_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTest_Batch_ID)
            Me.columnResult_Error = New Global.System.Data.DataColumn("Result_Error", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResult_Error)
            Me.columnTIC_Retention_Time = New Global.System.Data.DataColumn("TIC_Retention_Time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIC_Retention_Time)
            Me.columnQC_Level = New Global.System.Data.DataColumn("QC_Level", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQC_Level)
            Me.columnComment = New Global.System.Data.DataColumn("Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComment)
            Me.columnparent_sample_code = New Global.System.Data.DataColumn("parent_sample_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparent_sample_code)
            Me.columnsys_loc_code = New Global.System.Data.DataColumn("sys_loc_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsys_loc_code)
            Me.columnsubfacility_code = New Global.System.Data.DataColumn("subfacility_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsubfacility_code)
            Me.columnsurvey_type = New Global.System.Data.DataColumn("survey_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsurvey_type)
            Me.columnsurvey_date = New Global.System.Data.DataColumn("survey_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsurvey_date)
            Me.columncategory = New Global.System.Data.DataColumn("category", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncategory)
            Me.columnobserv_number = New Global.System.Data.DataColumn("observ_number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnobserv_number)
            
            Me.columnfacility_code.MaxLength = 20
            Me.columnSample_Name.MaxLength = 30
            Me.columnSys_Sample_Code.AllowDBNull = false
            Me.columnSys_Sample_Code.MaxLength = 40
            Me.columnAnalysis_Location.MaxLength = 2
            Me.columnLab_Name_Code.AllowDBNull = false
            Me.columnLab_Name_Code.MaxLength = 20
            Me.columnLab_Sample_Id.AllowDBNull = false
            Me.columnLab_Sample_Id.MaxLength = 40
            Me.columnSample_Type_Code.AllowDBNull = false
            Me.columnSample_Type_Code.MaxLength = 20
            Me.columnLab_Del_Group.MaxLength = 20
            Me.columnLab_Batch_Number.MaxLength = 20
            Me.columnLab_Anl_Method_Name.AllowDBNull = false
            Me.columnLab_Anl_Method_Name.MaxLength = 20
            Me.columnCas_Rn.AllowDBNull = false
            Me.columnCas_Rn.MaxLength = 15
            Me.columnChemical_Name.AllowDBNull = false
            Me.columnChemical_Name.MaxLength = 60
            Me.columnResult_Value.MaxLength = 20
            Me.columnLab_Qualifiers.MaxLength = 7
            Me.columnResult_Unit.AllowDBNull = false
            Me.columnResult_Unit.MaxLength = 15
            Me.columnResult_Type_Code.AllowDBNull = false
            Me.columnResult_Type_Code.MaxLength = 10
            Me.columnDetect_Flag.AllowDBNull = false
            Me.columnDetect_Flag.MaxLength = 2
            Me.columnDilution_Factor.AllowDBNull = false
            Me.columnDilution_Factor.DefaultValue = CType(1,Decimal)
            Me.columnSample_Matrix_Code.AllowDBNull = false
            Me.columnSample_Matrix_Code.MaxLength = 10
            Me.columnTotal_or_Dissolved.AllowDBNull = false
            Me.columnTotal_or_Dissolved.MaxLength = 1
            Me.columnBasis.MaxLength = 10
            Me.columnAnalysis_Date.AllowDBNull = false
            Me.columnMethod_Detection_Limit.MaxLength = 20
            Me.columnLab_Prep_Method_Name.MaxLength = 20
            Me.columnTest_Batch_ID.MaxLength = 20
            Me.columnResult_Error.MaxLength = 20
            Me.columnTIC_Retention_Time.MaxLength = 8
            Me.columnQC_Level.MaxLength = 10
            Me.columnComment.MaxLength = 255
            Me.columnparent_sample_code.MaxLength = 40
            Me.columnsys_loc_code.MaxLength = 20
            Me.columnsubfacility_code.MaxLength = 20
            Me.columnsurvey_type.MaxLength = 20
            Me.columncategory.MaxLength = 20
            Me.columnobserv_number.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewQuareRexRow() As QuareRexRow
            Return CType(Me.NewRow,QuareRexRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New QuareRexRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(QuareRexRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent QuareRexRowChanged(Me, New QuareRexRowChangeEvent(CType(e.Row,QuareRexRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent QuareRexRowChanging(Me, New QuareRexRowChangeEvent(CType(e.Row,QuareRexRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent QuareRexRowDeleted(Me, New QuareRexRowChangeEvent(CType(e.Row,QuareRexRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent QuareRexRowDeleting(Me, New QuareRexRowChangeEvent(CType(e.Row,QuareRexRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveQuareRexRow(ByVal row As QuareRexRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As QuareRex = New QuareRex()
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
            attribute2.FixedValue = "QuareRexDataTable"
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class FlowDataTable
        Inherits Global.System.Data.TypedTableBase(Of FlowRow)
        
        Private columnmeasurement_start_date As Global.System.Data.DataColumn
        
        Private columnmeasurement_end_date As Global.System.Data.DataColumn
        
        Private columnlocation_code As Global.System.Data.DataColumn
        
        Private columnsys_sample_code As Global.System.Data.DataColumn
        
        Private columnflow_method As Global.System.Data.DataColumn
        
        Private columndepth As Global.System.Data.DataColumn
        
        Private columndepth_unit As Global.System.Data.DataColumn
        
        Private columngauge As Global.System.Data.DataColumn
        
        Private columngauge_unit As Global.System.Data.DataColumn
        
        Private columnwidth As Global.System.Data.DataColumn
        
        Private columnwidth_unit As Global.System.Data.DataColumn
        
        Private columnvelocity As Global.System.Data.DataColumn
        
        Private columnvelocity_unit As Global.System.Data.DataColumn
        
        Private columnpressure As Global.System.Data.DataColumn
        
        Private columnpressure_unit As Global.System.Data.DataColumn
        
        Private columninstant_flow As Global.System.Data.DataColumn
        
        Private columninstant_flow_unit As Global.System.Data.DataColumn
        
        Private columnaverage_flow As Global.System.Data.DataColumn
        
        Private columnaverage_flow_unit As Global.System.Data.DataColumn
        
        Private columncumulative_flow As Global.System.Data.DataColumn
        
        Private columncumulative_flow_unit As Global.System.Data.DataColumn
        
        Private columntechnician As Global.System.Data.DataColumn
        
        Private columnequipment_code As Global.System.Data.DataColumn
        
        Private columnequipment_rollover As Global.System.Data.DataColumn
        
        Private columnremark As Global.System.Data.DataColumn
        
        Private columnpower_coefficient_a As Global.System.Data.DataColumn
        
        Private columnpower_coefficient_b As Global.System.Data.DataColumn
        
        Private columny_intercept_c As Global.System.Data.DataColumn
        
    End Class
    
End Class
