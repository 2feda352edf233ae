' Defines pvUnitOrderDetailsDataTable, a typed in-memory table of 47 order detail columns (codes,
' dates, unit and money amounts, rates, status and audit fields), keyed on qOrderID. InitClass
' builds every column and constraint in a fixed order and keeps each column in a field. InitVars
' re-fetches those fields by column name, and Clone relies on it after the base copies the schema.
' New rows come from NewRow through NewRowFromBuilder, so rows are pvUnitOrderDetailsRow, which
' the casts in Item, FindByqOrderID and the Add overloads depend on. Changes reach subscribers
' through OnRowChanged as a typed event.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_TransactionService
    
    Partial Public Class dsTransaction
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvUnitOrderDetailsDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvUnitOrderDetailsRow)
            
            ''' <summary>
            ''' Each column accessor returns the DataColumn held in a field that InitClass creates
            ''' and InitVars rebinds. This lets callers read values, set them or bind to a column
            ''' without looking it up by name. LastApprovedDate is a Date column that does not
            ''' accept DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property LastApprovedDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLastApprovedDate
                End Get
            End Property
            
            ''' <summary>
            ''' AccountName holds up to 200 characters and, like every column here, does not accept
            ''' DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property AccountNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccountName
                End Get
            End Property
            
            ''' <summary>
            ''' OriAccCode is a string column limited to 20 characters, the same limit as
            ''' BankAccountNo.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property OriAccCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOriAccCode
                End Get
            End Property
            
            ''' <summary>
            ''' Count comes from Rows.Count, so it also includes rows marked Deleted until
            ''' AcceptChanges removes them. Browsable(false) hides it from property grids.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' The index is a zero-based position in Rows, not a qOrderID; an index outside 0 to
            ''' Count-1 throws IndexOutOfRangeException. A row at that position may be in the
            ''' Deleted state, and reading its current values then throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pvUnitOrderDetailsRow
                Get
                    Return CType(Me.Rows(index),pvUnitOrderDetailsRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Subscribers receive the table as sender and a pvUnitOrderDetailsRowChangeEvent that
            ''' carries the typed row and the DataRowAction.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pvUnitOrderDetailsRowChanging As pvUnitOrderDetailsRowChangeEventHandler
            
            ''' <summary>
            ''' OnRowChanged raises this after the base RowChanged event, for example once per
            ''' successful Rows.Add, with action Add.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pvUnitOrderDetailsRowChanged As pvUnitOrderDetailsRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pvUnitOrderDetailsRowDeleting As pvUnitOrderDetailsRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pvUnitOrderDetailsRowDeleted As pvUnitOrderDetailsRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from NewpvUnitOrderDetailsRow on this same table and still be
            ''' detached. A row that belongs to another table or is already added makes Rows.Add
            ''' throw. A duplicate qOrderID throws ConstraintException, and a DBNull in any column
            ''' throws NoNullAllowedException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub AddpvUnitOrderDetailsRow(ByVal row As pvUnitOrderDetailsRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and attaches a row in one call. The parameters follow the column order
            ''' of InitClass exactly, one per column, so all 47 values must be given.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function AddpvUnitOrderDetailsRow( _
                        ByVal qOrderID As String,  _
                        ByVal TradeDate As Date,  _
                        ByVal ValueDate As Date,  _
                        ByVal qTrnCode As String,  _
                        ByVal qFundCode As String,  _
                        ByVal qAccountCode As String,  _
                        ByVal qAgentCode As String,  _
                        ByVal qPlanCode As String,  _
                        ByVal qChargecode As String,  _
                        ByVal qCampaignCode As String,  _
                        ByVal ExpSettleDate As Date,  _
                        ByVal ActSettleDate As Date,  _
                        ByVal SettleMethod As String,  _
                        ByVal SettleFlag As Short,  _
                        ByVal BankAccountNo As String,  _
                        ByVal SettleReconKey As String,  _
                        ByVal OrderUnits As Decimal,  _
                        ByVal OrderPrice As Double,  _
                        ByVal GrossProceed As Decimal,  _
                        ByVal UPFrCharRate As Double,  _
                        ByVal UPFrCharAmt As Decimal,  _
                        ByVal GSTAmount As Decimal,  _
                        ByVal BaseCommRate As Double,  _
                        ByVal BaseCommAmt As Decimal,  _
                        ByVal BankChargesAmt As Decimal,  _
                        ByVal CpgUpFrAmt As Decimal,  _
                        ByVal CpgCommAmt As Decimal,  _
                        ByVal UpfrontRebate As Decimal,  _
                        ByVal CommAdj As Decimal,  _
                        ByVal NetProceed As Decimal,  _
                        ByVal Status As String,  _
                        ByVal ThirdPartyRefId As String,  _
                        ByVal EPFTransactionCode As String,  _
                        ByVal ReleaseControl As String,  _
                        ByVal Remarks As String,  _
                        ByVal BreachFlag As Short,  _
                        ByVal BreachDesc As String,  _
                        ByVal ApprovalRemarks As String,  _
                        ByVal FullRedemption As Boolean,  _
                        ByVal LastCancelBy As String,  _
                        ByVal LastCancelDate As Date,  _
                        ByVal LastKeyInBy As String,  _
                        ByVal LastKeyInDate As Date,  _
                        ByVal LastApprovedBy As String,  _
                        ByVal LastApprovedDate As Date,  _
                        ByVal AccountName As String,  _
                        ByVal OriAccCode As String) As pvUnitOrderDetailsRow
                ' NewRow goes through NewRowFromBuilder, so this cast succeeds. The row starts
                ' detached, with no column values set.
                Dim rowpvUnitOrderDetailsRow As pvUnitOrderDetailsRow = CType(Me.NewRow,pvUnitOrderDetailsRow)
                ' Position i of this array fills column i in the order InitClass added the
                ' columns. For example, OrderUnits is element 16 and lands in the 17th column. If
                ' columns are reordered or inserted without changing this array to match, values
                ' shift into the wrong columns or fail type conversion.
                Dim columnValuesArray() As Object = New Object() {qOrderID, TradeDate, ValueDate, qTrnCode, qFundCode, qAccountCode, qAgentCode, qPlanCode, qChargecode, qCampaignCode, ExpSettleDate, ActSettleDate, SettleMethod, SettleFlag, BankAccountNo, SettleReconKey, OrderUnits, OrderPrice, GrossProceed, UPFrCharRate, UPFrCharAmt, GSTAmount, BaseCommRate, BaseCommAmt, BankChargesAmt, CpgUpFrAmt, CpgCommAmt, UpfrontRebate, CommAdj, NetProceed, Status, ThirdPartyRefId, EPFTransactionCode, ReleaseControl, Remarks, BreachFlag, BreachDesc, ApprovalRemarks, FullRedemption, LastCancelBy, LastCancelDate, LastKeyInBy, LastKeyInDate, LastApprovedBy, LastApprovedDate, AccountName, OriAccCode}
                ' Assigning ItemArray stores all values at once, converting each one to its column
                ' type. The length limits set in InitClass apply, so a 6-character qTrnCode
                ' exceeds its limit of 5 and the call fails with an exception.
                rowpvUnitOrderDetailsRow.ItemArray = columnValuesArray
                ' Adding checks Constraint1 and the non-null rules. If a row with the same
                ' qOrderID already exists, ConstraintException is thrown and the new row stays
                ' detached. On success, OnRowChanged fires with action Add.
                Me.Rows.Add(rowpvUnitOrderDetailsRow)
                ' The returned row is attached, in the Added state until AcceptChanges is called.
                Return rowpvUnitOrderDetailsRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by its key value rather than its position. This only works because
            ''' Constraint1 in InitClass makes qOrderID the primary key.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function FindByqOrderID(ByVal qOrderID As String) As pvUnitOrderDetailsRow
                ' Rows.Find searches the primary key index and returns Nothing when no row
                ' matches, for example FindByqOrderID("A1") on an empty table. Whether "A1" also
                ' matches "a1" depends on the table's CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {qOrderID}),pvUnitOrderDetailsRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema (columns and constraints) but no rows, and it
                ' gets the new object from CreateInstance, which is why this cast to the typed
                ' table succeeds.
                Dim cln As pvUnitOrderDetailsDataTable = CType(MyBase.Clone,pvUnitOrderDetailsDataTable)
                ' Rebinds the copy's column fields by name to the columns it now holds. Without
                ' this step, the copy's typed accessors could return columns that do not belong to
                ' it.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this whenever it needs a fresh table of the same kind, as
            ''' in Clone, so copies keep this typed class instead of a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New pvUnitOrderDetailsDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up each column field by name in the current Columns collection. If no column
            ''' has the given name, the lookup returns Nothing and that field is left empty, so
            ''' these names must match the strings used in InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqOrderID = MyBase.Columns("qOrderID")
                Me.columnTradeDate = MyBase.Columns("TradeDate")
                Me.columnValueDate = MyBase.Columns("ValueDate")
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqAccountCode = MyBase.Columns("qAccountCode")
                Me.columnqAgentCode = MyBase.Columns("qAgentCode")
                Me.columnqPlanCode = MyBase.Columns("qPlanCode")
                Me.columnqChargecode = MyBase.Columns("qChargecode")
                Me.columnqCampaignCode = MyBase.Columns("qCampaignCode")
                Me.columnExpSettleDate = MyBase.Columns("ExpSettleDate")
                Me.columnActSettleDate = MyBase.Columns("ActSettleDate")
                Me.columnSettleMethod = MyBase.Columns("SettleMethod")
                Me.columnSettleFlag = MyBase.Columns("SettleFlag")
                Me.columnBankAccountNo = MyBase.Columns("BankAccountNo")
                Me.columnSettleReconKey = MyBase.Columns("SettleReconKey")
                Me.columnOrderUnits = MyBase.Columns("OrderUnits")
                Me.columnOrderPrice = MyBase.Columns("OrderPrice")
                Me.columnGrossProceed = MyBase.Columns("GrossProceed")
                Me.columnUPFrCharRate = MyBase.Columns("UPFrCharRate")
                Me.columnUPFrCharAmt = MyBase.Columns("UPFrCharAmt")
                Me.columnGSTAmount = MyBase.Columns("GSTAmount")
                Me.columnBaseCommRate = MyBase.Columns("BaseCommRate")
                Me.columnBaseCommAmt = MyBase.Columns("BaseCommAmt")
                Me.columnBankChargesAmt = MyBase.Columns("BankChargesAmt")
                Me.columnCpgUpFrAmt = MyBase.Columns("CpgUpFrAmt")
                Me.columnCpgCommAmt = MyBase.Columns("CpgCommAmt")
                Me.columnUpfrontRebate = MyBase.Columns("UpfrontRebate")
                Me.columnCommAdj = MyBase.Columns("CommAdj")
                Me.columnNetProceed = MyBase.Columns("NetProceed")
                Me.columnStatus = MyBase.Columns("Status")
                Me.columnThirdPartyRefId = MyBase.Columns("ThirdPartyRefId")
                Me.columnEPFTransactionCode = MyBase.Columns("EPFTransactionCode")
                Me.columnReleaseControl = MyBase.Columns("ReleaseControl")
                Me.columnRemarks = MyBase.Columns("Remarks")
                Me.columnBreachFlag = MyBase.Columns("BreachFlag")
                Me.columnBreachDesc = MyBase.Columns("BreachDesc")
                Me.columnApprovalRemarks = MyBase.Columns("ApprovalRemarks")
                Me.columnFullRedemption = MyBase.Columns("FullRedemption")
                Me.columnLastCancelBy = MyBase.Columns("LastCancelBy")
                Me.columnLastCancelDate = MyBase.Columns("LastCancelDate")
                Me.columnLastKeyInBy = MyBase.Columns("LastKeyInBy")
                Me.columnLastKeyInDate = MyBase.Columns("LastKeyInDate")
                Me.columnLastApprovedBy = MyBase.Columns("LastApprovedBy")
                Me.columnLastApprovedDate = MyBase.Columns("LastApprovedDate")
                Me.columnAccountName = MyBase.Columns("AccountName")
                Me.columnOriAccCode = MyBase.Columns("OriAccCode")
            End Sub
            
            ''' <summary>
            ''' Creates the 47 columns in a fixed order that defines the ItemArray positions used by
            ''' AddpvUnitOrderDetailsRow. It then adds the key constraint and the per-column null
            ''' and length rules. Each column has no expression and uses MappingType.Element, so XML
            ''' output writes it as a child element.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' qOrderID is column 0, the key column that FindByqOrderID searches.
                Me.columnqOrderID = New Global.System.Data.DataColumn("qOrderID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqOrderID)
                Me.columnTradeDate = New Global.System.Data.DataColumn("TradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnValueDate = New Global.System.Data.DataColumn("ValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueDate)
                Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqAccountCode = New Global.System.Data.DataColumn("qAccountCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAccountCode)
                Me.columnqAgentCode = New Global.System.Data.DataColumn("qAgentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentCode)
                Me.columnqPlanCode = New Global.System.Data.DataColumn("qPlanCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqPlanCode)
                Me.columnqChargecode = New Global.System.Data.DataColumn("qChargecode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqChargecode)
                Me.columnqCampaignCode = New Global.System.Data.DataColumn("qCampaignCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCampaignCode)
                Me.columnExpSettleDate = New Global.System.Data.DataColumn("ExpSettleDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExpSettleDate)
                Me.columnActSettleDate = New Global.System.Data.DataColumn("ActSettleDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnActSettleDate)
                Me.columnSettleMethod = New Global.System.Data.DataColumn("SettleMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleMethod)
                ' SettleFlag, and later BreachFlag, are Short columns, so values passed to them
                ' must fit the Short range of -32768 to 32767.
                Me.columnSettleFlag = New Global.System.Data.DataColumn("SettleFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleFlag)
                Me.columnBankAccountNo = New Global.System.Data.DataColumn("BankAccountNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankAccountNo)
                Me.columnSettleReconKey = New Global.System.Data.DataColumn("SettleReconKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleReconKey)
                Me.columnOrderUnits = New Global.System.Data.DataColumn("OrderUnits", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOrderUnits)
                ' OrderPrice and the two rate columns are Double, while quantities and money
                ' amounts are Decimal. Arithmetic that mixes them needs an explicit conversion.
                Me.columnOrderPrice = New Global.System.Data.DataColumn("OrderPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOrderPrice)
                Me.columnGrossProceed = New Global.System.Data.DataColumn("GrossProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGrossProceed)
                Me.columnUPFrCharRate = New Global.System.Data.DataColumn("UPFrCharRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUPFrCharRate)
                Me.columnUPFrCharAmt = New Global.System.Data.DataColumn("UPFrCharAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUPFrCharAmt)
                Me.columnGSTAmount = New Global.System.Data.DataColumn("GSTAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTAmount)
                Me.columnBaseCommRate = New Global.System.Data.DataColumn("BaseCommRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBaseCommRate)
                Me.columnBaseCommAmt = New Global.System.Data.DataColumn("BaseCommAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBaseCommAmt)
                Me.columnBankChargesAmt = New Global.System.Data.DataColumn("BankChargesAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankChargesAmt)
                Me.columnCpgUpFrAmt = New Global.System.Data.DataColumn("CpgUpFrAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCpgUpFrAmt)
                Me.columnCpgCommAmt = New Global.System.Data.DataColumn("CpgCommAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCpgCommAmt)
                Me.columnUpfrontRebate = New Global.System.Data.DataColumn("UpfrontRebate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUpfrontRebate)
                Me.columnCommAdj = New Global.System.Data.DataColumn("CommAdj", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCommAdj)
                Me.columnNetProceed = New Global.System.Data.DataColumn("NetProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNetProceed)
                Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnThirdPartyRefId = New Global.System.Data.DataColumn("ThirdPartyRefId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnThirdPartyRefId)
                Me.columnEPFTransactionCode = New Global.System.Data.DataColumn("EPFTransactionCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEPFTransactionCode)
                Me.columnReleaseControl = New Global.System.Data.DataColumn("ReleaseControl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReleaseControl)
                Me.columnRemarks = New Global.System.Data.DataColumn("Remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRemarks)
                Me.columnBreachFlag = New Global.System.Data.DataColumn("BreachFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBreachFlag)
                Me.columnBreachDesc = New Global.System.Data.DataColumn("BreachDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBreachDesc)
                Me.columnApprovalRemarks = New Global.System.Data.DataColumn("ApprovalRemarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnApprovalRemarks)
                ' FullRedemption is the only Boolean column. Since it does not accept DBNull, it
                ' must be set to True or False explicitly.
                Me.columnFullRedemption = New Global.System.Data.DataColumn("FullRedemption", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFullRedemption)
                Me.columnLastCancelBy = New Global.System.Data.DataColumn("LastCancelBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastCancelBy)
                Me.columnLastCancelDate = New Global.System.Data.DataColumn("LastCancelDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastCancelDate)
                Me.columnLastKeyInBy = New Global.System.Data.DataColumn("LastKeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastKeyInBy)
                Me.columnLastKeyInDate = New Global.System.Data.DataColumn("LastKeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastKeyInDate)
                Me.columnLastApprovedBy = New Global.System.Data.DataColumn("LastApprovedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastApprovedBy)
                Me.columnLastApprovedDate = New Global.System.Data.DataColumn("LastApprovedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastApprovedDate)
                Me.columnAccountName = New Global.System.Data.DataColumn("AccountName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccountName)
                Me.columnOriAccCode = New Global.System.Data.DataColumn("OriAccCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOriAccCode)
                ' Passing True makes Constraint1 the table's primary key as well as a uniqueness
                ' rule. Rows.Find in FindByqOrderID needs that key; without it, Find throws
                ' MissingPrimaryKeyException.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqOrderID}, true))
                ' These two settings restate what the primary key already requires for qOrderID:
                ' no DBNull and no duplicates.
                Me.columnqOrderID.AllowDBNull = false
                Me.columnqOrderID.Unique = true
                ' qOrderID holds at most 15 characters, so a 16-character id is rejected when the
                ' row is filled.
                Me.columnqOrderID.MaxLength = 15
                ' Every one of the 47 columns is set to refuse DBNull, including the cancel and
                ' approval audit columns. A row therefore needs a value in every column before it
                ' can be added.
                Me.columnTradeDate.AllowDBNull = false
                Me.columnValueDate.AllowDBNull = false
                Me.columnqTrnCode.AllowDBNull = false
                Me.columnqTrnCode.MaxLength = 5
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqAccountCode.AllowDBNull = false
                Me.columnqAccountCode.MaxLength = 15
                Me.columnqAgentCode.AllowDBNull = false
                Me.columnqAgentCode.MaxLength = 15
                Me.columnqPlanCode.AllowDBNull = false
                Me.columnqPlanCode.MaxLength = 15
                Me.columnqChargecode.AllowDBNull = false
                Me.columnqChargecode.MaxLength = 5
                Me.columnqCampaignCode.AllowDBNull = false
                Me.columnqCampaignCode.MaxLength = 15
                Me.columnExpSettleDate.AllowDBNull = false
                Me.columnActSettleDate.AllowDBNull = false
                Me.columnSettleMethod.AllowDBNull = false
                ' SettleMethod allows only 2 characters, and ReleaseControl below has the same
                ' limit.
                Me.columnSettleMethod.MaxLength = 2
                Me.columnSettleFlag.AllowDBNull = false
                Me.columnBankAccountNo.AllowDBNull = false
                Me.columnBankAccountNo.MaxLength = 20
                Me.columnSettleReconKey.AllowDBNull = false
                Me.columnSettleReconKey.MaxLength = 50
                Me.columnOrderUnits.AllowDBNull = false
                Me.columnOrderPrice.AllowDBNull = false
                Me.columnGrossProceed.AllowDBNull = false
                Me.columnUPFrCharRate.AllowDBNull = false
                Me.columnUPFrCharAmt.AllowDBNull = false
                Me.columnGSTAmount.AllowDBNull = false
                Me.columnBaseCommRate.AllowDBNull = false
                Me.columnBaseCommAmt.AllowDBNull = false
                Me.columnBankChargesAmt.AllowDBNull = false
                Me.columnCpgUpFrAmt.AllowDBNull = false
                Me.columnCpgCommAmt.AllowDBNull = false
                Me.columnUpfrontRebate.AllowDBNull = false
                Me.columnCommAdj.AllowDBNull = false
                Me.columnNetProceed.AllowDBNull = false
                Me.columnStatus.AllowDBNull = false
                ' Status is limited to 3 characters.
                Me.columnStatus.MaxLength = 3
                Me.columnThirdPartyRefId.AllowDBNull = false
                Me.columnThirdPartyRefId.MaxLength = 50
                Me.columnEPFTransactionCode.AllowDBNull = false
                Me.columnEPFTransactionCode.MaxLength = 10
                Me.columnReleaseControl.AllowDBNull = false
                Me.columnReleaseControl.MaxLength = 2
                Me.columnRemarks.AllowDBNull = false
                ' Integer.MaxValue sets no practical length limit, so Remarks, BreachDesc and
                ' ApprovalRemarks accept text of any length.
                Me.columnRemarks.MaxLength = 2147483647
                Me.columnBreachFlag.AllowDBNull = false
                Me.columnBreachDesc.AllowDBNull = false
                Me.columnBreachDesc.MaxLength = 2147483647
                Me.columnApprovalRemarks.AllowDBNull = false
                Me.columnApprovalRemarks.MaxLength = 2147483647
                Me.columnFullRedemption.AllowDBNull = false
                Me.columnLastCancelBy.AllowDBNull = false
                Me.columnLastCancelBy.MaxLength = 50
                Me.columnLastCancelDate.AllowDBNull = false
                Me.columnLastKeyInBy.AllowDBNull = false
                Me.columnLastKeyInBy.MaxLength = 50
                Me.columnLastKeyInDate.AllowDBNull = false
                Me.columnLastApprovedBy.AllowDBNull = false
                Me.columnLastApprovedBy.MaxLength = 50
                Me.columnLastApprovedDate.AllowDBNull = false
                Me.columnAccountName.AllowDBNull = false
                Me.columnAccountName.MaxLength = 200
                Me.columnOriAccCode.AllowDBNull = false
                Me.columnOriAccCode.MaxLength = 20
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row with no values set. Every column must be filled before
            ''' it is passed to AddpvUnitOrderDetailsRow, because all of them refuse DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewpvUnitOrderDetailsRow() As pvUnitOrderDetailsRow
                Return CType(Me.NewRow,pvUnitOrderDetailsRow)
            End Function
            
            ''' <summary>
            ''' DataTable.NewRow calls this hook, and it is the reason every row created for this
            ''' table is a pvUnitOrderDetailsRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New pvUnitOrderDetailsRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row type to use when it creates arrays of rows, so those
            ''' arrays can be treated as pvUnitOrderDetailsRow arrays.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pvUnitOrderDetailsRow)
            End Function
            
            ''' <summary>
            ''' Runs after a row change has been applied, whether the row was added, changed or
            ''' committed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Calling the base first raises the untyped RowChanged event before the typed one,
                ' so plain DataTable subscribers see the change first.
                MyBase.OnRowChanged(e)
                ' The check on the event's backing field skips building the event arguments when
                ' nobody has subscribed.
                If (Not (Me.pvUnitOrderDetailsRowChangedEvent) Is Nothing) Then
                    ' The cast is safe because every row in this table is built by
                    ' NewRowFromBuilder. e.Action is passed through unchanged, so handlers can
                    ' tell an Add from a Change or a Commit.
                    RaiseEvent pvUnitOrderDetailsRowChanged(Me, New pvUnitOrderDetailsRowChangeEvent(CType(e.Row,pvUnitOrderDetailsRow), e.Action))
                End If
            End Sub
            
        End Class
        
    End Class
    
End Namespace
