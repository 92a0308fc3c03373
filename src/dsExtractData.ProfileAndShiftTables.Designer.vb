Option Strict Off
Option Explicit On

Partial Public Class dsExtractData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblProfileDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblProfileDataTable = CType(MyBase.Clone,tblProfileDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblProfileDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnidxProfile = MyBase.Columns("idxProfile")
            Me.columnptrPerson = MyBase.Columns("ptrPerson")
            Me.columnUserID = MyBase.Columns("UserID")
            Me.columnNameDisplay = MyBase.Columns("NameDisplay")
            Me.columnNameLong = MyBase.Columns("NameLong")
            Me.columniButton = MyBase.Columns("iButton")
            Me.columniButtonFamily = MyBase.Columns("iButtonFamily")
            Me.columniButtonCS = MyBase.Columns("iButtonCS")
            Me.columniButtonColor = MyBase.Columns("iButtonColor")
            Me.columnActive = MyBase.Columns("Active")
            Me.columnProfileType = MyBase.Columns("ProfileType")
            Me.columnIDEnable = MyBase.Columns("IDEnable")
            Me.columnPIN = MyBase.Columns("PIN")
            Me.columnPINEnable = MyBase.Columns("PINEnable")
            Me.columnAutoLunch = MyBase.Columns("AutoLunch")
            Me.columnAutoLunchTime = MyBase.Columns("AutoLunchTime")
            Me.columnForcedInOut = MyBase.Columns("ForcedInOut")
            Me.columnSnapToEnable = MyBase.Columns("SnapToEnable")
            Me.columnOnTimeEnable = MyBase.Columns("OnTimeEnable")
            Me.columnAltID = MyBase.Columns("AltID")
            Me.columnTitle = MyBase.Columns("Title")
            Me.columnDateStart = MyBase.Columns("DateStart")
            Me.columnDateEnd = MyBase.Columns("DateEnd")
            Me.columnPayRate = MyBase.Columns("PayRate")
            Me.columnQuickbooksID = MyBase.Columns("QuickbooksID")
            Me.columnptrCompany = MyBase.Columns("ptrCompany")
            Me.columnptrShift = MyBase.Columns("ptrShift")
            Me.columnptrDepartment = MyBase.Columns("ptrDepartment")
            Me.columnptrPayType = MyBase.Columns("ptrPayType")
            Me.columnptrHoliday = MyBase.Columns("ptrHoliday")
            Me.columnptrLocation = MyBase.Columns("ptrLocation")
            Me.columnPrompt1Enable = MyBase.Columns("Prompt1Enable")
            Me.columnptrJob1 = MyBase.Columns("ptrJob1")
            Me.columnDeptChangeEnable = MyBase.Columns("DeptChangeEnable")
            Me.columnShiftChangeEnable = MyBase.Columns("ShiftChangeEnable")
            Me.columnKeyCodeEnable = MyBase.Columns("KeyCodeEnable")
            Me.columnKeyCode = MyBase.Columns("KeyCode")
            Me.columnDeleted = MyBase.Columns("Deleted")
            Me.columnException = MyBase.Columns("Exception")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnidxProfile = New Global.System.Data.DataColumn("idxProfile", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidxProfile)
            Me.columnptrPerson = New Global.System.Data.DataColumn("ptrPerson", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptrPerson)
            Me.columnUserID = New Global.System.Data.DataColumn("UserID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            Me.columnNameDisplay = New Global.System.Data.DataColumn("NameDisplay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameDisplay)
            Me.columnNameLong = New Global.System.Data.DataColumn("NameLong", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameLong)
            Me.columniButton = New Global.System.Data.DataColumn("iButton", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniButton)
            Me.columniButtonFamily = New Global.System.Data.DataColumn("iButtonFamily", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniButtonFamily)
            Me.columniButtonCS = New Global.System.Data.DataColumn("iButtonCS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniButtonCS)
            Me.columniButtonColor = New Global.System.Data.DataColumn("iButtonColor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniButtonColor)
            Me.columnActive = New Global.System.Data.DataColumn("Active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActive)
            Me.columnProfileType = New Global.System.Data.DataColumn("ProfileType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProfileType)
            Me.columnIDEnable = New Global.System.Data.DataColumn("IDEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDEnable)
            Me.columnPIN = New Global.System.Data.DataColumn("PIN", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPIN)
            Me.columnPINEnable = New Global.System.Data.DataColumn("PINEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPINEnable)
            Me.columnAutoLunch = New Global.System.Data.DataColumn("AutoLunch", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoLunch)
            Me.columnAutoLunchTime = New Global.System.Data.DataColumn("AutoLunchTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoLunchTime)
            Me.columnForcedInOut = New Global.System.Data.DataColumn("ForcedInOut", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForcedInOut)
            Me.columnSnapToEnable = New Global.System.Data.DataColumn("SnapToEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSnapToEnable)
            Me.columnOnTimeEnable = New Global.System.Data.DataColumn("OnTimeEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOnTimeEnable)
            Me.columnAltID = New Global.System.Data.DataColumn("AltID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltID)
            Me.columnTitle = New Global.System.Data.DataColumn("Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle)
            Me.columnDateStart = New Global.System.Data.DataColumn("DateStart", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateStart)
            Me.columnDateEnd = New Global.System.Data.DataColumn("DateEnd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateEnd)
            Me.columnPayRate = New Global.System.Data.DataColumn("PayRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayRate)
            Me.columnQuickbooksID = New Global.System.Data.DataColumn("QuickbooksID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuickbooksID)
            Me.columnptrCompany = New Global.System.Data.DataColumn("ptrCompany", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptrCompany)
            Me.columnptrShift = New Global.System.Data.DataColumn("ptrShift", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptrShift)
            Me.columnptrDepartment = New Global.System.Data.DataColumn("ptrDepartment", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptrDepartment)
            Me.columnptrPayType = New Global.System.Data.DataColumn("ptrPayType", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptrPayType)
            Me.columnptrHoliday = New Global.System.Data.DataColumn("ptrHoliday", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptrHoliday)
            Me.columnptrLocation = New Global.System.Data.DataColumn("ptrLocation", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptrLocation)
            Me.columnPrompt1Enable = New Global.System.Data.DataColumn("Prompt1Enable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrompt1Enable)
            Me.columnptrJob1 = New Global.System.Data.DataColumn("ptrJob1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptrJob1)
            Me.columnDeptChangeEnable = New Global.System.Data.DataColumn("DeptChangeEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeptChangeEnable)
            Me.columnShiftChangeEnable = New Global.System.Data.DataColumn("ShiftChangeEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiftChangeEnable)
            Me.columnKeyCodeEnable = New Global.System.Data.DataColumn("KeyCodeEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyCodeEnable)
            Me.columnKeyCode = New Global.System.Data.DataColumn("KeyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyCode)
            Me.columnDeleted = New Global.System.Data.DataColumn("Deleted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeleted)
            Me.columnException = New Global.System.Data.DataColumn("Exception", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnException)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidxProfile}, true))
            Me.columnidxProfile.AllowDBNull = false
            Me.columnidxProfile.Unique = true
            Me.columnNameDisplay.MaxLength = 15
            Me.columnNameLong.MaxLength = 75
            Me.columniButton.MaxLength = 16
            Me.columniButtonFamily.MaxLength = 2
            Me.columniButtonCS.MaxLength = 2
            Me.columniButtonColor.MaxLength = 15
            Me.columnAltID.MaxLength = 20
            Me.columnTitle.MaxLength = 20
            Me.columnQuickbooksID.MaxLength = 30
            Me.columnKeyCode.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewtblProfileRow() As tblProfileRow
            Return CType(Me.NewRow,tblProfileRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblProfileRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblProfileRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblProfileRowChangedEvent) Is Nothing) Then
                RaiseEvent tblProfileRowChanged(Me, New tblProfileRowChangeEvent(CType(e.Row,tblProfileRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblProfileRowChangingEvent) Is Nothing) Then
                RaiseEvent tblProfileRowChanging(Me, New tblProfileRowChangeEvent(CType(e.Row,tblProfileRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblProfileRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblProfileRowDeleted(Me, New tblProfileRowChangeEvent(CType(e.Row,tblProfileRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblProfileRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblProfileRowDeleting(Me, New tblProfileRowChangeEvent(CType(e.Row,tblProfileRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemovetblProfileRow(ByVal row As tblProfileRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsExtractData = New dsExtractData()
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
            attribute2.FixedValue = "tblProfileDataTable"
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
    Partial Public Class tblShiftDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidxShift As Global.System.Data.DataColumn
        
        Private columnptrCustomShift As Global.System.Data.DataColumn
        
        Private columnNameShift As Global.System.Data.DataColumn
        
        Private columnEnableLunches As Global.System.Data.DataColumn
        
        Private columnEnableAuto As Global.System.Data.DataColumn
        
        Private columnAutoShiftLen As Global.System.Data.DataColumn
        
        Private columnAutoTimeTilLunch As Global.System.Data.DataColumn
        
        Private columnAutoLunchLen As Global.System.Data.DataColumn
        
        Private columnEnableMon As Global.System.Data.DataColumn
        
        Private columnEnableTue As Global.System.Data.DataColumn
        
        Private columnEnableWed As Global.System.Data.DataColumn
        
        Private columnEnableThu As Global.System.Data.DataColumn
        
        Private columnEnableFri As Global.System.Data.DataColumn
        
        Private columnEnableSat As Global.System.Data.DataColumn
        
        Private columnEnableSun As Global.System.Data.DataColumn
        
        Private columnBeginMon As Global.System.Data.DataColumn
        
        Private columnBeginTue As Global.System.Data.DataColumn
        
        Private columnBeginWed As Global.System.Data.DataColumn
        
        Private columnBeginThu As Global.System.Data.DataColumn
        
        Private columnBeginFri As Global.System.Data.DataColumn
        
        Private columnBeginSat As Global.System.Data.DataColumn
        
        Private columnBeginSun As Global.System.Data.DataColumn
        
        Private columnEndMon As Global.System.Data.DataColumn
        
        Private columnEndTue As Global.System.Data.DataColumn
        
        Private columnEndWed As Global.System.Data.DataColumn
        
        Private columnEndThu As Global.System.Data.DataColumn
        
        Private columnEndFri As Global.System.Data.DataColumn
        
        Private columnEndSat As Global.System.Data.DataColumn
        
        Private columnEndSun As Global.System.Data.DataColumn
        
        Private columnLunchBeginMon As Global.System.Data.DataColumn
        
        Private columnLunchBeginTue As Global.System.Data.DataColumn
        
        Private columnLunchBeginWed As Global.System.Data.DataColumn
        
        Private columnLunchBeginThu As Global.System.Data.DataColumn
        
        Private columnLunchBeginFri As Global.System.Data.DataColumn
        
        Private columnLunchBeginSat As Global.System.Data.DataColumn
        
        Private columnLunchBeginSun As Global.System.Data.DataColumn
        
        Private columnLunchEndMon As Global.System.Data.DataColumn
        
        Private columnLunchEndTue As Global.System.Data.DataColumn
        
        Private columnLunchEndWed As Global.System.Data.DataColumn
        
        Private columnLunchEndThu As Global.System.Data.DataColumn
        
        Private columnLunchEndFri As Global.System.Data.DataColumn
        
        Private columnLunchEndSat As Global.System.Data.DataColumn
        
        Private columnLunchEndSun As Global.System.Data.DataColumn
        
        Private columnDayBoundary As Global.System.Data.DataColumn
        
        Private columnSnapInBeforeEnable As Global.System.Data.DataColumn
        
        Private columnSnapInBeforeTime As Global.System.Data.DataColumn
        
        Private columnSnapInAfterEnable As Global.System.Data.DataColumn
        
        Private columnSnapInAfterTime As Global.System.Data.DataColumn
        
        Private columnSnapOutBeforeEnable As Global.System.Data.DataColumn
        
        Private columnSnapOutBeforeTime As Global.System.Data.DataColumn
        
        Private columnSnapOutAfterEnable As Global.System.Data.DataColumn
        
        Private columnSnapOutAfterTime As Global.System.Data.DataColumn
        
        Private columnSnapLunchInBeforeEnable As Global.System.Data.DataColumn
        
        Private columnSnapLunchInBeforeTime As Global.System.Data.DataColumn
        
        Private columnSnapLunchInAfterEnable As Global.System.Data.DataColumn
        
        Private columnSnapLunchInAfterTime As Global.System.Data.DataColumn
        
        Private columnSnapLunchOutBeforeEnable As Global.System.Data.DataColumn
        
        Private columnSnapLunchOutBeforeTime As Global.System.Data.DataColumn
        
        Private columnSnapLunchOutAfterEnable As Global.System.Data.DataColumn
        
        Private columnSnapLunchOutAfterTime As Global.System.Data.DataColumn
        
        Private columnInEarlyEnable As Global.System.Data.DataColumn
        
        Private columnInEarlyTime As Global.System.Data.DataColumn
        
        Private columnInLateEnable As Global.System.Data.DataColumn
        
        Private columnInLateTime As Global.System.Data.DataColumn
        
        Private columnOutEarlyEnable As Global.System.Data.DataColumn
        
        Private columnOutEarlyTime As Global.System.Data.DataColumn
        
        Private columnOutLateEnable As Global.System.Data.DataColumn
        
        Private columnOutLateTime As Global.System.Data.DataColumn
        
        Private columnLunchInEarlyEnable As Global.System.Data.DataColumn
        
        Private columnLunchInEarlyTime As Global.System.Data.DataColumn
        
        Private columnLunchInLateEnable As Global.System.Data.DataColumn
        
        Private columnLunchInLateTime As Global.System.Data.DataColumn
        
        Private columnLunchOutEarlyEnable As Global.System.Data.DataColumn
        
        Private columnLunchOutEarlyTime As Global.System.Data.DataColumn
        
        Private columnLunchOutLateEnable As Global.System.Data.DataColumn
        
        Private columnLunchOutLateTime As Global.System.Data.DataColumn
        
        Private columnSortPriority As Global.System.Data.DataColumn
        
        Private columnDeleted As Global.System.Data.DataColumn
        
        Private columnBreakTime As Global.System.Data.DataColumn
        
        Private columnEnableIgnore As Global.System.Data.DataColumn
        
        Private columnExcessTime As Global.System.Data.DataColumn
        
        Private columnEnableExcess As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event tblShiftRowChanging As tblShiftRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event tblShiftRowChanged As tblShiftRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event tblShiftRowDeleting As tblShiftRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event tblShiftRowDeleted As tblShiftRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblShift"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property idxShiftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidxShift
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ptrCustomShiftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnptrCustomShift
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property NameShiftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNameShift
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property EnableLunchesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnableLunches
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property EnableAutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnableAuto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property AutoShiftLenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoShiftLen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property AutoTimeTilLunchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoTimeTilLunch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property AutoLunchLenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoLunchLen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property EnableMonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnableMon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property EnableTueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnableTue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property EnableWedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnableWed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property EnableThuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnableThu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property EnableFriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnableFri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property EnableSatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnableSat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property EnableSunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnableSun
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property BeginMonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBeginMon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property BeginTueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBeginTue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property BeginWedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBeginWed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property BeginThuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBeginThu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property BeginFriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBeginFri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property BeginSatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBeginSat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property BeginSunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBeginSun
            End Get
        End Property
        
    End Class
    
End Class
