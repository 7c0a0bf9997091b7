Partial Public Class dsHCP
    Inherits Global.System.Data.DataSet
    
    Partial Public Class lstViewHCPDataTable
        Inherits Global.System.Data.TypedTableBase(Of lstViewHCPRow)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnnGrpPracNo As Global.System.Data.DataColumn
        
        Private columnnPartnerNo As Global.System.Data.DataColumn
        
        Private columnnSAMDONo As Global.System.Data.DataColumn
        
        Private columntPracticeName As Global.System.Data.DataColumn
        
        Private columntSurname As Global.System.Data.DataColumn
        
        Private columntInitials As Global.System.Data.DataColumn
        
        Private columntIDType As Global.System.Data.DataColumn
        
        Private columntID As Global.System.Data.DataColumn
        
        Private columndRegStartDate As Global.System.Data.DataColumn
        
        Private columndRegEndDate As Global.System.Data.DataColumn
        
        Private columndSusStartDate As Global.System.Data.DataColumn
        
        Private columntStatus As Global.System.Data.DataColumn
        
        Private columntTitle As Global.System.Data.DataColumn
        
        Private columnnPracNo As Global.System.Data.DataColumn
        
        Private columnfk_Values_Dicipline As Global.System.Data.DataColumn
        
        Private columntLanguage As Global.System.Data.DataColumn
        
        Private columntCountry As Global.System.Data.DataColumn
        
        Private columntProvince As Global.System.Data.DataColumn
        
        Private columntPlanCode As Global.System.Data.DataColumn
        
        Private columntPayMethod As Global.System.Data.DataColumn
        
        Private columntBank As Global.System.Data.DataColumn
        
        Private columntBnkAccName As Global.System.Data.DataColumn
        
        Private columntBnkBranch As Global.System.Data.DataColumn
        
        Private columntBnkBranchCode As Global.System.Data.DataColumn
        
        Private columntBnkAccNo As Global.System.Data.DataColumn
        
        Private columntBnkAccType As Global.System.Data.DataColumn
        
        Private columnDSusEndDate As Global.System.Data.DataColumn
        
        Private columntLUPUser As Global.System.Data.DataColumn
        
        Private columntLUPDate As Global.System.Data.DataColumn
        
        Private columnFK_AddressID As Global.System.Data.DataColumn
        
        Private columntType As Global.System.Data.DataColumn
        
        Private columntPhAd1 As Global.System.Data.DataColumn
        
        Private columntPhAd2 As Global.System.Data.DataColumn
        
        Private columntPhAd3 As Global.System.Data.DataColumn
        
        Private columntPhAd4 As Global.System.Data.DataColumn
        
        Private columntPhPosCode As Global.System.Data.DataColumn
        
        Private columntPosAd1 As Global.System.Data.DataColumn
        
        Private columntPosAd2 As Global.System.Data.DataColumn
        
        Private columntPosAd3 As Global.System.Data.DataColumn
        
        Private columntPosAd4 As Global.System.Data.DataColumn
        
        Private columntPosCode As Global.System.Data.DataColumn
        
        Private columntTelNo As Global.System.Data.DataColumn
        
        Private columntFaxNo As Global.System.Data.DataColumn
        
        Private columntCelNo As Global.System.Data.DataColumn
        
        Private columntEmail As Global.System.Data.DataColumn
        
        Private columntVATNo As Global.System.Data.DataColumn
        
        Private columnDisplayName As Global.System.Data.DataColumn
        
        Private columntDes1 As Global.System.Data.DataColumn
        
        Private columntValue As Global.System.Data.DataColumn
        
        Private columntDescriptor As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tPayMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntPayMethod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tBankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntBank
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tBnkAccNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntBnkAccName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tBnkBranchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntBnkBranch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tBnkBranchCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntBnkBranchCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tBnkAccNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntBnkAccNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tBnkAccTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntBnkAccType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DSusEndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSusEndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tLUPUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntLUPUser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tLUPDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntLUPDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FK_AddressIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFK_AddressID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tPhAd1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntPhAd1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tPhAd2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntPhAd2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tPhAd3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntPhAd3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tPhAd4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntPhAd4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tPhPosCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntPhPosCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tPosAd1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntPosAd1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tPosAd2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntPosAd2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tPosAd3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntPosAd3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tPosAd4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntPosAd4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tPosCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntPosCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tTelNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntTelNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tFaxNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntFaxNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tCelNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntCelNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tVATNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntVATNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DisplayNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisplayName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tDes1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntDes1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tDescriptorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntDescriptor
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As lstViewHCPRow
            Get
                Return CType(Me.Rows(index),lstViewHCPRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event lstViewHCPRowChanging As lstViewHCPRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event lstViewHCPRowChanged As lstViewHCPRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event lstViewHCPRowDeleting As lstViewHCPRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event lstViewHCPRowDeleted As lstViewHCPRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddlstViewHCPRow(ByVal row As lstViewHCPRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddlstViewHCPRow( _
                    ByVal id As Long,  _
                    ByVal nGrpPracNo As String,  _
                    ByVal nPartnerNo As String,  _
                    ByVal nSAMDONo As String,  _
                    ByVal tPracticeName As String,  _
                    ByVal tSurname As String,  _
                    ByVal tInitials As String,  _
                    ByVal tIDType As String,  _
                    ByVal tID As String,  _
                    ByVal dRegStartDate As Date,  _
                    ByVal dRegEndDate As Date,  _
                    ByVal dSusStartDate As Date,  _
                    ByVal tStatus As String,  _
                    ByVal tTitle As String,  _
                    ByVal nPracNo As String,  _
                    ByVal fk_Values_Dicipline As String,  _
                    ByVal tLanguage As String,  _
                    ByVal tCountry As String,  _
                    ByVal tProvince As String,  _
                    ByVal tPlanCode As String,  _
                    ByVal tPayMethod As String,  _
                    ByVal tBank As String,  _
                    ByVal tBnkAccName As String,  _
                    ByVal tBnkBranch As String,  _
                    ByVal tBnkBranchCode As String,  _
                    ByVal tBnkAccNo As String,  _
                    ByVal tBnkAccType As String,  _
                    ByVal DSusEndDate As Date,  _
                    ByVal tLUPUser As String,  _
                    ByVal tLUPDate As Date,  _
                    ByVal FK_AddressID As Long,  _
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
                    ByVal tEmail As String,  _
                    ByVal tVATNo As String,  _
                    ByVal DisplayName As String,  _
                    ByVal tDes1 As String,  _
                    ByVal tValue As String,  _
                    ByVal tDescriptor As String) As lstViewHCPRow
            Dim rowlstViewHCPRow As lstViewHCPRow = CType(Me.NewRow,lstViewHCPRow)
            Dim columnValuesArray() As Object = New Object() {id, nGrpPracNo, nPartnerNo, nSAMDONo, tPracticeName, tSurname, tInitials, tIDType, tID, dRegStartDate, dRegEndDate, dSusStartDate, tStatus, tTitle, nPracNo, fk_Values_Dicipline, tLanguage, tCountry, tProvince, tPlanCode, tPayMethod, tBank, tBnkAccName, tBnkBranch, tBnkBranchCode, tBnkAccNo, tBnkAccType, DSusEndDate, tLUPUser, tLUPDate, FK_AddressID, tType, tPhAd1, tPhAd2, tPhAd3, tPhAd4, tPhPosCode, tPosAd1, tPosAd2, tPosAd3, tPosAd4, tPosCode, tTelNo, tFaxNo, tCelNo, tEmail, tVATNo, DisplayName, tDes1, tValue, tDescriptor}
            rowlstViewHCPRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowlstViewHCPRow)
            Return rowlstViewHCPRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByid(ByVal id As Long) As lstViewHCPRow
            Return CType(Me.Rows.Find(New Object() {id}),lstViewHCPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As lstViewHCPDataTable = CType(MyBase.Clone,lstViewHCPDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New lstViewHCPDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnnGrpPracNo = MyBase.Columns("nGrpPracNo")
            Me.columnnPartnerNo = MyBase.Columns("nPartnerNo")
            Me.columnnSAMDONo = MyBase.Columns("nSAMDONo")
            Me.columntPracticeName = MyBase.Columns("tPracticeName")
            Me.columntSurname = MyBase.Columns("tSurname")
            Me.columntInitials = MyBase.Columns("tInitials")
            Me.columntIDType = MyBase.Columns("tIDType")
            Me.columntID = MyBase.Columns("tID")
            Me.columndRegStartDate = MyBase.Columns("dRegStartDate")
            Me.columndRegEndDate = MyBase.Columns("dRegEndDate")
            Me.columndSusStartDate = MyBase.Columns("dSusStartDate")
            Me.columntStatus = MyBase.Columns("tStatus")
            Me.columntTitle = MyBase.Columns("tTitle")
            Me.columnnPracNo = MyBase.Columns("nPracNo")
            Me.columnfk_Values_Dicipline = MyBase.Columns("fk_Values_Dicipline")
            Me.columntLanguage = MyBase.Columns("tLanguage")
            Me.columntCountry = MyBase.Columns("tCountry")
            Me.columntProvince = MyBase.Columns("tProvince")
            Me.columntPlanCode = MyBase.Columns("tPlanCode")
            Me.columntPayMethod = MyBase.Columns("tPayMethod")
            Me.columntBank = MyBase.Columns("tBank")
            Me.columntBnkAccName = MyBase.Columns("tBnkAccName")
            Me.columntBnkBranch = MyBase.Columns("tBnkBranch")
            Me.columntBnkBranchCode = MyBase.Columns("tBnkBranchCode")
            Me.columntBnkAccNo = MyBase.Columns("tBnkAccNo")
            Me.columntBnkAccType = MyBase.Columns("tBnkAccType")
            Me.columnDSusEndDate = MyBase.Columns("DSusEndDate")
            Me.columntLUPUser = MyBase.Columns("tLUPUser")
            Me.columntLUPDate = MyBase.Columns("tLUPDate")
            Me.columnFK_AddressID = MyBase.Columns("FK_AddressID")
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
            Me.columntVATNo = MyBase.Columns("tVATNo")
            Me.columnDisplayName = MyBase.Columns("DisplayName")
            Me.columntDes1 = MyBase.Columns("tDes1")
            Me.columntValue = MyBase.Columns("tValue")
            Me.columntDescriptor = MyBase.Columns("tDescriptor")
        End Sub
        
    End Class
    
End Class
