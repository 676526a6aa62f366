' Defines a typed ADO.NET DataSet whose nested DataTable classes each give strongly typed access
' to one table's columns and rows. Each table creates its columns in InitClass, which its
' parameterless constructor brackets with BeginInit and EndInit, and keeps those columns in
' private fields. InitVars re-reads the fields by column name when the columns come from
' elsewhere, such as a clone or deserialization. NewRowFromBuilder makes the base DataTable
' produce the matching typed row class, which is what lets the casts in the typed indexers and Add
' methods succeed. The task detail table also raises typed row events and supplies an XML schema
' for serialization.
Partial Public Class sqlserver_local
    Inherits Global.System.Data.DataSet

    Partial Public Class TblZenbeviaTaskDetailDataTable
        Inherits Global.System.Data.TypedTableBase(Of TblZenbeviaTaskDetailRow)

        ''' <summary>
        ''' Raised by OnRowDeleting before the base class removes the row. Handlers receive the row
        ''' already cast to TblZenbeviaTaskDetailRow, together with the DataRowAction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event TblZenbeviaTaskDetailRowDeleting As TblZenbeviaTaskDetailRowChangeEventHandler

        ''' <summary>
        ''' Raised by OnRowDeleted after the base class has finished processing the deletion.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event TblZenbeviaTaskDetailRowDeleted As TblZenbeviaTaskDetailRowChangeEventHandler

        ''' <summary>
        ''' Attaches a row that is already built. It must be a detached row of this table, normally
        ''' one from NewTblZenbeviaTaskDetailRow. Rows.Add throws if the row belongs to another
        ''' table or is already in this one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
            Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Overloads Sub AddTblZenbeviaTaskDetailRow(ByVal row As TblZenbeviaTaskDetailRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds and attaches a row from positional values. The parent task row supplies TaskId
        ''' instead of a string, so the caller never types that key by hand. Example: if the
        ''' parent's first column holds "42", TaskId becomes "42". If parent is Nothing, TaskId is
        ''' left without a value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
            Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Overloads Function AddTblZenbeviaTaskDetailRow(ByVal SystemId As String, ByVal parentTblZenbeviaTaskRowByFK_TblZenbeviaTaskDetail_TblZenbeviaTask As TblZenbeviaTaskRow, ByVal _Date As Date, ByVal Comments As String, ByVal Spences As Decimal, ByVal TimeExpend As Integer, ByVal ServiceBy As String, ByVal Category As String, ByVal Billable As Short, ByVal Show As Short, ByVal SendEmailYN As Integer, ByVal CreatedUserID As System.Guid, ByVal CreatedDate As Date, ByVal ModifiedUserID As System.Guid, ByVal ModifiedDate As Date, ByVal ServiceByID As System.Guid, ByVal DueDate As Date, ByVal PreviousDueDate As Date, ByVal DateCompleted As Date, ByVal Status As Integer, ByVal PreviousStatusID As Integer) As TblZenbeviaTaskDetailRow
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row cannot fail. The
            ' row stays detached until Rows.Add.
            Dim rowTblZenbeviaTaskDetailRow As TblZenbeviaTaskDetailRow = CType(Me.NewRow, TblZenbeviaTaskDetailRow)
            ' The positions follow the column order created in InitClass. Index 1 is TaskId and
            ' starts as Nothing so that the parent row can fill it below.
            Dim columnValuesArray() As Global.System.Object = New Global.System.Object() {SystemId, Nothing, _Date, Comments, Spences, TimeExpend, ServiceBy, Category, Billable, Show, SendEmailYN, CreatedUserID, CreatedDate, ModifiedUserID, ModifiedDate, ServiceByID, DueDate, PreviousDueDate, DateCompleted, Status, PreviousStatusID}
            If (Not (parentTblZenbeviaTaskRowByFK_TblZenbeviaTaskDetail_TblZenbeviaTask) Is Nothing) Then
                ' Takes the parent's first column by position, whatever it holds. The value must
                ' convert to String and fit TaskId's MaxLength of 200.
                columnValuesArray(1) = parentTblZenbeviaTaskRowByFK_TblZenbeviaTaskDetail_TblZenbeviaTask(0)
            End If
            ' Sets all 21 values in one assignment. The array length must equal the column count,
            ' and any value that cannot convert to its column's type throws here.
            rowTblZenbeviaTaskDetailRow.ItemArray = columnValuesArray
            ' Adding raises OnRowChanging and OnRowChanged with the Add action, and the
            ' AllowDBNull and MaxLength rules are checked at this point.
            Me.Rows.Add(rowTblZenbeviaTaskDetailRow)
            Return rowTblZenbeviaTaskDetailRow
        End Function

        ''' <summary>
        ''' The base Clone copies the schema into a new instance made through CreateInstance.
        ''' InitVars then points the clone's column fields at the clone's own columns, so its typed
        ''' accessors do not refer to this table's columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
            Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TblZenbeviaTaskDetailDataTable = CType(MyBase.Clone, TblZenbeviaTaskDetailDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Gives the base class the derived type to instantiate when it clones or copies the table,
        ''' so the copy keeps the typed members.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
            Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TblZenbeviaTaskDetailDataTable()
        End Function

        ''' <summary>
        ''' Rebinds each column field by looking its name up in the existing Columns collection. A
        ''' name that is not found leaves its field Nothing, so these names must match the ones
        ''' created in InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
            Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Friend Sub InitVars()
            Me.columnSystemId = MyBase.Columns("SystemId")
            Me.columnTaskId = MyBase.Columns("TaskId")
            Me.columnDate = MyBase.Columns("Date")
            Me.columnComments = MyBase.Columns("Comments")
            Me.columnSpences = MyBase.Columns("Spences")
            Me.columnTimeExpend = MyBase.Columns("TimeExpend")
            Me.columnServiceBy = MyBase.Columns("ServiceBy")
            Me.columnCategory = MyBase.Columns("Category")
            Me.columnBillable = MyBase.Columns("Billable")
            Me.columnShow = MyBase.Columns("Show")
            Me.columnSendEmailYN = MyBase.Columns("SendEmailYN")
            Me.columnCreatedUserID = MyBase.Columns("CreatedUserID")
            Me.columnCreatedDate = MyBase.Columns("CreatedDate")
            Me.columnModifiedUserID = MyBase.Columns("ModifiedUserID")
            Me.columnModifiedDate = MyBase.Columns("ModifiedDate")
            Me.columnServiceByID = MyBase.Columns("ServiceByID")
            Me.columnDueDate = MyBase.Columns("DueDate")
            Me.columnPreviousDueDate = MyBase.Columns("PreviousDueDate")
            Me.columnDateCompleted = MyBase.Columns("DateCompleted")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnPreviousStatusID = MyBase.Columns("PreviousStatusID")
        End Sub

        ''' <summary>
        ''' Creates the 21 columns in a fixed order. That order defines the ItemArray positions
        ''' relied on by AddTblZenbeviaTaskDetailRow, so reordering the columns here means
        ''' reordering that array as well.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
            Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Private Sub InitClass()
            ' MappingType.Element makes the column serialize as a child element when the table is
            ' written as XML.
            Me.columnSystemId = New Global.System.Data.DataColumn("SystemId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSystemId)
            Me.columnTaskId = New Global.System.Data.DataColumn("TaskId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaskId)
            Me.columnDate = New Global.System.Data.DataColumn("Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            ' The Date column records its accessor names explicitly because Date is also a Visual
            ' Basic type keyword. The matching parameter in AddTblZenbeviaTaskDetailRow is written
            ' _Date for the same reason.
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "DateColumn")
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDate")
            Me.columnDate.ExtendedProperties.Add("Generator_UserColumnName", "Date")
            MyBase.Columns.Add(Me.columnDate)
            Me.columnComments = New Global.System.Data.DataColumn("Comments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComments)
            Me.columnSpences = New Global.System.Data.DataColumn("Spences", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpences)
            Me.columnTimeExpend = New Global.System.Data.DataColumn("TimeExpend", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeExpend)
            Me.columnServiceBy = New Global.System.Data.DataColumn("ServiceBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServiceBy)
            Me.columnCategory = New Global.System.Data.DataColumn("Category", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategory)
            Me.columnBillable = New Global.System.Data.DataColumn("Billable", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillable)
            Me.columnShow = New Global.System.Data.DataColumn("Show", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShow)
            Me.columnSendEmailYN = New Global.System.Data.DataColumn("SendEmailYN", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSendEmailYN)
            Me.columnCreatedUserID = New Global.System.Data.DataColumn("CreatedUserID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedUserID)
            Me.columnCreatedDate = New Global.System.Data.DataColumn("CreatedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedDate)
            Me.columnModifiedUserID = New Global.System.Data.DataColumn("ModifiedUserID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifiedUserID)
            Me.columnModifiedDate = New Global.System.Data.DataColumn("ModifiedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifiedDate)
            Me.columnServiceByID = New Global.System.Data.DataColumn("ServiceByID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServiceByID)
            Me.columnDueDate = New Global.System.Data.DataColumn("DueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDueDate)
            Me.columnPreviousDueDate = New Global.System.Data.DataColumn("PreviousDueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreviousDueDate)
            Me.columnDateCompleted = New Global.System.Data.DataColumn("DateCompleted", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateCompleted)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnPreviousStatusID = New Global.System.Data.DataColumn("PreviousStatusID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreviousStatusID)
            ' MaxLength applies to the string columns only. For example, assigning a 51-character
            ' SystemId or a Comments value longer than 8000 characters throws.
            Me.columnSystemId.MaxLength = 50
            Me.columnTaskId.MaxLength = 200
            Me.columnComments.MaxLength = 8000
            Me.columnServiceBy.MaxLength = 50
            Me.columnCategory.MaxLength = 50
            ' These five columns must hold a value before a row is added. The long
            ' AddTblZenbeviaTaskDetailRow overload always supplies them as value types. A row from
            ' NewTblZenbeviaTaskDetailRow has to have them set by hand.
            Me.columnSendEmailYN.AllowDBNull = False
            Me.columnCreatedUserID.AllowDBNull = False
            Me.columnCreatedDate.AllowDBNull = False
            Me.columnModifiedUserID.AllowDBNull = False
            Me.columnModifiedDate.AllowDBNull = False
        End Sub

        ''' <summary>
        ''' Returns a detached typed row that holds only column defaults. It joins the table only
        ''' when passed to AddTblZenbeviaTaskDetailRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
            Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function NewTblZenbeviaTaskDetailRow() As TblZenbeviaTaskDetailRow
            Return CType(Me.NewRow, TblZenbeviaTaskDetailRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
            Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Makes NewRow build TblZenbeviaTaskDetailRow instances, which the casts in
            ' NewTblZenbeviaTaskDetailRow and AddTblZenbeviaTaskDetailRow depend on.
            Return New TblZenbeviaTaskDetailRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class which row type this table produces, for example when it builds
        ''' typed row arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
            Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TblZenbeviaTaskDetailRow)
        End Function

        ''' <summary>
        ''' The base call runs first, so plain DataTable.RowChanged handlers fire before the typed
        ''' event. The check on the event's backing field avoids allocating event arguments when
        ''' there are no subscribers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
            Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TblZenbeviaTaskDetailRowChangedEvent) Is Nothing) Then
                RaiseEvent TblZenbeviaTaskDetailRowChanged(Me, New TblZenbeviaTaskDetailRowChangeEvent(CType(e.Row, TblZenbeviaTaskDetailRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Same ordering as OnRowChanged. An exception thrown by a handler of either the base or
        ''' the typed Changing event propagates out of the change, so the change does not complete.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
            Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TblZenbeviaTaskDetailRowChangingEvent) Is Nothing) Then
                RaiseEvent TblZenbeviaTaskDetailRowChanging(Me, New TblZenbeviaTaskDetailRowChangeEvent(CType(e.Row, TblZenbeviaTaskDetailRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Runs after the deletion. The base handlers fire first, then the typed Deleted event
        ''' fires if it has subscribers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
            Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TblZenbeviaTaskDetailRowDeletedEvent) Is Nothing) Then
                RaiseEvent TblZenbeviaTaskDetailRowDeleted(Me, New TblZenbeviaTaskDetailRowChangeEvent(CType(e.Row, TblZenbeviaTaskDetailRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Runs before the deletion. This gives typed handlers a last look at the row while its
        ''' values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
            Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TblZenbeviaTaskDetailRowDeletingEvent) Is Nothing) Then
                RaiseEvent TblZenbeviaTaskDetailRowDeleting(Me, New TblZenbeviaTaskDetailRowChangeEvent(CType(e.Row, TblZenbeviaTaskDetailRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the table entirely rather than marking it Deleted the
        ''' way row.Delete does. As a result, no pending deletion remains for a data adapter to
        ''' send.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
            Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub RemoveTblZenbeviaTaskDetailRow(ByVal row As TblZenbeviaTaskDetailRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Supplies the XML schema type used when this table is serialized. The type is a sequence
        ''' of any number of elements from the XML Schema namespace, then one diffgram element, plus
        ''' fixed namespace and tableTypeName attributes. As a side effect, the DataSet's own schema
        ''' is added to xs unless an identical one is already there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
            Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DataSet instance, used only to read its Namespace and its serializable
            ' schema.
            Dim ds As sqlserver_local = New sqlserver_local()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes the inline-schema element optional
            ' and effectively unbounded.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram element.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TblZenbeviaTaskDetailDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only schemas with the same target namespace are candidates. If there are none, the
            ' code goes straight to adding the schema.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is serialized once into s1. Each candidate schema is
                    ' written into s2, which SetLength(0) empties before every candidate.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first rejects most differing schemas without a
                        ' byte-by-byte scan.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            ' Both streams advance together until a byte pair differs or s1 runs
                            ' out. For example, with two 100-byte streams whose eleventh byte
                            ' differs, s1 stops at position 11. That is short of 100, so the next
                            ' candidate is tried.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' Reaching the end of s1 counts as a match. The method then returns
                            ' without calling xs.Add, so the same schema is not registered twice.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' The Finally block closes both memory streams on every exit path, including
                    ' the early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached only when no candidate schema matched or the namespace was absent from xs.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>
    Partial Public Class tblGSUserSetup4DataTable
        Inherits Global.System.Data.TypedTableBase(Of tblGSUserSetup4Row)

        ''' <summary>
        ''' Holds the "name" column. It is set by InitClass or InitVars and exposed through
        ''' nameColumn.
        ''' </summary>
        Private columnname As Global.System.Data.DataColumn

        ''' <summary>
        ''' Holds the "user" column. It is set by InitClass or InitVars and exposed through
        ''' userColumn.
        ''' </summary>
        Private columnuser As Global.System.Data.DataColumn

        ''' <summary>
        ''' Holds the "email" column. It is set by InitClass or InitVars and exposed through
        ''' emailColumn.
        ''' </summary>
        Private columnemail As Global.System.Data.DataColumn

        ''' <summary>
        ''' Sets the table name, then creates the columns between BeginInit and EndInit. The column
        ''' fields are valid once the constructor returns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
            Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub New()
            MyBase.New()
            Me.TableName = "tblGSUserSetup4"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
            Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
            Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
            Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnname
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
            Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property userColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
            Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property emailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemail
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
            Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),
            Global.System.ComponentModel.Browsable(False)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
            Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblGSUserSetup4Row
            Get
                Return CType(Me.Rows(index), tblGSUserSetup4Row)
            End Get
        End Property

        ''' <summary>
        ''' Typed change event for this table. Handlers receive the row as tblGSUserSetup4Row.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event tblGSUserSetup4RowChanging As tblGSUserSetup4RowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event tblGSUserSetup4RowChanged As tblGSUserSetup4RowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event tblGSUserSetup4RowDeleting As tblGSUserSetup4RowChangeEventHandler

        ''' <summary>
        ''' The lookup names "name", "user" and "email" must match those created in InitClass, or
        ''' the fields stay Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnname = MyBase.Columns("name")
            Me.columnuser = MyBase.Columns("user")
            Me.columnemail = MyBase.Columns("email")
        End Sub
        ''' <summary>
        ''' Three string columns with no MaxLength or AllowDBNull limits, so any string or DBNull is
        ''' accepted.
        ''' </summary>
        Private Sub InitClass()
            Me.columnname = New Global.System.Data.DataColumn("name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname)
            Me.columnuser = New Global.System.Data.DataColumn("user", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser)
            Me.columnemail = New Global.System.Data.DataColumn("email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemail)
        End Sub
        ''' <summary>
        ''' Makes NewRow and the row collection hold tblGSUserSetup4Row instances, which the Item
        ''' property's cast depends on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblGSUserSetup4Row(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblGSUserSetup4Row)
        End Function
    End Class

    ''' <summary>
    ''' Typed table with a single string column, Email. Its construction, copying and rebinding
    ''' follow the same steps as tblGSUserSetup4DataTable.
    ''' </summary>
    Public Class tblGSUserSetup2DataTable
        Inherits Global.System.Data.TypedTableBase(Of tblGSUserSetup2Row)
        Private columnEmail As Global.System.Data.DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblGSUserSetup2"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Copies only table-level settings, where they differ from the source's DataSet, and
        ''' creates no columns. The source table must belong to a DataSet, or this throws.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then Me.Locale = table.Locale
            If (table.Namespace <> table.DataSet.Namespace) Then Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        ''' <summary>
        ''' Rebinds columnEmail by name. The lookup returns Nothing if no "Email" column exists.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnEmail = MyBase.Columns("Email")
        End Sub
        Private Sub InitClass()
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
        End Sub
        ''' <summary>
        ''' Creates tblGSUserSetup2Row instances so rows taken from this table can be cast to that
        ''' type.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblGSUserSetup2Row(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblGSUserSetup2Row)
        End Function
    End Class
    ''' <summary>
    ''' Typed table with two string columns, Email and Name, which carry no length or null limits.
    ''' </summary>
    Public Class DataTable1DataTable
        Inherits Global.System.Data.TypedTableBase(Of DataTable1Row)
        Private columnEmail As Global.System.Data.DataColumn
        Private columnName As Global.System.Data.DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "DataTable1"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Same settings copy as the other tables. CaseSensitive, Locale and Namespace are taken
        ''' only where they differ from the source's DataSet.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then Me.Locale = table.Locale
            If (table.Namespace <> table.DataSet.Namespace) Then Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        Friend Sub InitVars()
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnName = MyBase.Columns("Name")
        End Sub
        ''' <summary>
        ''' Email is created first and Name second, which fixes their positions in each row's
        ''' ItemArray.
        ''' </summary>
        Private Sub InitClass()
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
        End Sub
        ''' <summary>
        ''' Makes new rows DataTable1Row instances.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DataTable1Row(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DataTable1Row)
        End Function
    End Class
    ''' <summary>
    ''' Typed table with Name and Email string columns. Their order here is the reverse of
    ''' DataTable1DataTable's, so ItemArray positions differ between the two tables.
    ''' </summary>
    Public Class tblGSUserSetup3DataTable
        Inherits Global.System.Data.TypedTableBase(Of tblGSUserSetup3Row)
        Private columnName As Global.System.Data.DataColumn
        Private columnEmail As Global.System.Data.DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblGSUserSetup3"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Creates no columns itself and copies only the table-level settings that differ from the
        ''' source's DataSet.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then Me.Locale = table.Locale
            If (table.Namespace <> table.DataSet.Namespace) Then Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        Friend Sub InitVars()
            Me.columnName = MyBase.Columns("Name")
            Me.columnEmail = MyBase.Columns("Email")
        End Sub
        ''' <summary>
        ''' Name is created first and Email second, which sets their ItemArray positions.
        ''' </summary>
        Private Sub InitClass()
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
        End Sub
        ''' <summary>
        ''' Makes new rows tblGSUserSetup3Row instances.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblGSUserSetup3Row(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblGSUserSetup3Row)
        End Function
    End Class
    ''' <summary>
    ''' Typed table pairing an Integer DepartmentId with a string Description.
    ''' </summary>
    Public Class tblPaDepartmentDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblPaDepartmentRow)
        Private columnDepartmentId As Global.System.Data.DataColumn
        Private columnDescription As Global.System.Data.DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblPaDepartment"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Copies table-level settings only. The source table must belong to a DataSet for the
        ''' comparisons to run.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then Me.Locale = table.Locale
            If (table.Namespace <> table.DataSet.Namespace) Then Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        Friend Sub InitVars()
            Me.columnDepartmentId = MyBase.Columns("DepartmentId")
            Me.columnDescription = MyBase.Columns("Description")
        End Sub
        ''' <summary>
        ''' DepartmentId is Integer, so an assigned value must convert to Integer. Neither column is
        ''' given a key, default or AllowDBNull limit.
        ''' </summary>
        Private Sub InitClass()
            Me.columnDepartmentId = New Global.System.Data.DataColumn("DepartmentId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartmentId)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
        End Sub
        ''' <summary>
        ''' Makes new rows tblPaDepartmentRow instances, so casts on this table's rows succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblPaDepartmentRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblPaDepartmentRow)
        End Function
    End Class

End Class
