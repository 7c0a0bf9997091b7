Option Strict Off
Option Explicit On

Partial Public Class dsHCP
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblAddressDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblAddressRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblAddressRowDeleted As tblAddressRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblAddressRow(ByVal row As tblAddressRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblAddressRow( _
                    ByVal tType As String,  _
                    ByVal tPhAd1 As String,  _
                    ByVal tPhAd2 As String,  _
                    ByVal tPhAd3 As String,  _
                    ByVal tPhAd4 As String,  _
                    ByVal tPhPosCode As String,  _
                    ByVal tPosAd1 As String,  _
                    ByVal tPosAd2 As String,  _
                    ByVal tPosAd3 As String,  _
                    ByVal tPosAd4 As String,  _
                    ByVal tPosCode As String,  _
                    ByVal tTelNo As String,  _
                    ByVal tFaxNo As String,  _
                    ByVal tCelNo As String,  _
                    ByVal tEmail As String) As tblAddressRow
            Dim rowtblAddressRow As tblAddressRow = CType(Me.NewRow,tblAddressRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, tType, tPhAd1, tPhAd2, tPhAd3, tPhAd4, tPhPosCode, tPosAd1, tPosAd2, tPosAd3, tPosAd4, tPosCode, tTelNo, tFaxNo, tCelNo, tEmail}
            rowtblAddressRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblAddressRow)
            Return rowtblAddressRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByid(ByVal id As Long) As tblAddressRow
            Return CType(Me.Rows.Find(New Object() {id}),tblAddressRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblAddressDataTable = CType(MyBase.Clone,tblAddressDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblAddressDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columntType = MyBase.Columns("tType")
            Me.columntPhAd1 = MyBase.Columns("tPhAd1")
            Me.columntPhAd2 = MyBase.Columns("tPhAd2")
            Me.columntPhAd3 = MyBase.Columns("tPhAd3")
            Me.columntPhAd4 = MyBase.Columns("tPhAd4")
            Me.columntPhPosCode = MyBase.Columns("tPhPosCode")
            Me.columntPosAd1 = MyBase.Columns("tPosAd1")
            Me.columntPosAd2 = MyBase.Columns("tPosAd2")
            Me.columntPosAd3 = MyBase.Columns("tPosAd3")
            Me.columntPosAd4 = MyBase.Columns("tPosAd4")
            Me.columntPosCode = MyBase.Columns("tPosCode")
            Me.columntTelNo = MyBase.Columns("tTelNo")
            Me.columntFaxNo = MyBase.Columns("tFaxNo")
            Me.columntCelNo = MyBase.Columns("tCelNo")
            Me.columntEmail = MyBase.Columns("tEmail")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columntType = New Global.System.Data.DataColumn("tType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntType)
            Me.columntPhAd1 = New Global.System.Data.DataColumn("tPhAd1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPhAd1)
            Me.columntPhAd2 = New Global.System.Data.DataColumn("tPhAd2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPhAd2)
            Me.columntPhAd3 = New Global.System.Data.DataColumn("tPhAd3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPhAd3)
            Me.columntPhAd4 = New Global.System.Data.DataColumn("tPhAd4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPhAd4)
            Me.columntPhPosCode = New Global.System.Data.DataColumn("tPhPosCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPhPosCode)
            Me.columntPosAd1 = New Global.System.Data.DataColumn("tPosAd1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPosAd1)
            Me.columntPosAd2 = New Global.System.Data.DataColumn("tPosAd2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPosAd2)
            Me.columntPosAd3 = New Global.System.Data.DataColumn("tPosAd3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPosAd3)
            Me.columntPosAd4 = New Global.System.Data.DataColumn("tPosAd4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPosAd4)
            Me.columntPosCode = New Global.System.Data.DataColumn("tPosCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPosCode)
            Me.columntTelNo = New Global.System.Data.DataColumn("tTelNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntTelNo)
            Me.columntFaxNo = New Global.System.Data.DataColumn("tFaxNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntFaxNo)
            Me.columntCelNo = New Global.System.Data.DataColumn("tCelNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntCelNo)
            Me.columntEmail = New Global.System.Data.DataColumn("tEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntEmail)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
            Me.columntType.MaxLength = 15
            Me.columntPhAd1.MaxLength = 2147483647
            Me.columntPhAd2.MaxLength = 2147483647
            Me.columntPhAd3.MaxLength = 2147483647
            Me.columntPhAd4.MaxLength = 2147483647
            Me.columntPhPosCode.MaxLength = 2147483647
            Me.columntPosAd1.MaxLength = 2147483647
            Me.columntPosAd2.MaxLength = 2147483647
            Me.columntPosAd3.MaxLength = 2147483647
            Me.columntPosAd4.MaxLength = 2147483647
            Me.columntPosCode.MaxLength = 2147483647
            Me.columntTelNo.MaxLength = 2147483647
            Me.columntFaxNo.MaxLength = 2147483647
            Me.columntCelNo.MaxLength = 2147483647
            Me.columntEmail.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblAddressRow() As tblAddressRow
            Return CType(Me.NewRow,tblAddressRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblAddressRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblAddressRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblAddressRowChangedEvent) Is Nothing) Then
                RaiseEvent tblAddressRowChanged(Me, New tblAddressRowChangeEvent(CType(e.Row,tblAddressRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblAddressRowChangingEvent) Is Nothing) Then
                RaiseEvent tblAddressRowChanging(Me, New tblAddressRowChangeEvent(CType(e.Row,tblAddressRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblAddressRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblAddressRowDeleted(Me, New tblAddressRowChangeEvent(CType(e.Row,tblAddressRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblAddressRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblAddressRowDeleting(Me, New tblAddressRowChangeEvent(CType(e.Row,tblAddressRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblAddressRow(ByVal row As tblAddressRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsHCP = New dsHCP()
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
            attribute2.FixedValue = "tblAddressDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class lstViewHCPRow
        Inherits Global.System.Data.DataRow
        
        Private tablelstViewHCP As lstViewHCPDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelstViewHCP = CType(Me.Table,lstViewHCPDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id() As Long
            Get
                Return CType(Me(Me.tablelstViewHCP.idColumn),Long)
            End Get
            Set
                Me(Me.tablelstViewHCP.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nGrpPracNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstViewHCP.nGrpPracNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nGrpPracNo' in table 'lstViewHCP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstViewHCP.nGrpPracNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nPartnerNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstViewHCP.nPartnerNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nPartnerNo' in table 'lstViewHCP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstViewHCP.nPartnerNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nSAMDONo() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstViewHCP.nSAMDONoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nSAMDONo' in table 'lstViewHCP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstViewHCP.nSAMDONoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tPracticeName() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstViewHCP.tPracticeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tPracticeName' in table 'lstViewHCP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstViewHCP.tPracticeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tSurname() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstViewHCP.tSurnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tSurname' in table 'lstViewHCP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstViewHCP.tSurnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tInitials() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstViewHCP.tInitialsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tInitials' in table 'lstViewHCP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstViewHCP.tInitialsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tIDType() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstViewHCP.tIDTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tIDType' in table 'lstViewHCP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstViewHCP.tIDTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tID() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstViewHCP.tIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tID' in table 'lstViewHCP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstViewHCP.tIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dRegStartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablelstViewHCP.dRegStartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dRegStartDate' in table 'lstViewHCP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstViewHCP.dRegStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dRegEndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablelstViewHCP.dRegEndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dRegEndDate' in table 'lstViewHCP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstViewHCP.dRegEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dSusStartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablelstViewHCP.dSusStartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dSusStartDate' in table 'lstViewHCP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstViewHCP.dSusStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tStatus() As String
            Get
                If Me.IstStatusNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tablelstViewHCP.tStatusColumn),String)
                End If
            End Get
            Set
                Me(Me.tablelstViewHCP.tStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tTitle() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstViewHCP.tTitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tTitle' in table 'lstViewHCP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstViewHCP.tTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nPracNo() As String
            Get
                Return CType(Me(Me.tablelstViewHCP.nPracNoColumn),String)
            End Get
            Set
                Me(Me.tablelstViewHCP.nPracNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fk_Values_Dicipline() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstViewHCP.fk_Values_DiciplineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fk_Values_Dicipline' in table 'lstViewHCP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstViewHCP.fk_Values_DiciplineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tLanguage() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstViewHCP.tLanguageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tLanguage' in table 'lstViewHCP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstViewHCP.tLanguageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tCountry() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstViewHCP.tCountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tCountry' in table 'lstViewHCP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstViewHCP.tCountryColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
