' Defines the strongly typed table of unit transaction rows nested in the dsTransaction DataSet.
' It holds one cached DataColumn field per column, read-only accessors for some of those columns,
' row count and positional row access, two ways to add rows, and lookup by qTranID. InitVars binds
' every cached field to the column of the same name in Columns, and the column properties return
' Nothing until it has run; Clone calls it on the copy for that reason. AddUnitTrnRow builds a
' complete value array in column order, takes the account code from an optional parent row, and
' adds the row in one step.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Namespace RS_TransactionService
    
    Partial Public Class dsTransaction
        Inherits DataSet
        
        Partial Public Class UnitTrnDataTable
            Inherits TypedTableBase(Of UnitTrnRow)
            
            ''' <summary>
            ''' This is the only value FindByqTranID passes to Rows.Find, so that lookup works only
            ''' when the primary key is this single column.
            ''' </summary>
            Private columnqTranID As DataColumn
            
            Private columnqOrderID As DataColumn
            
            Private columnqSettleID As DataColumn
            
            Private columnqChargeCode As DataColumn
            
            Private columnqCampaignCode As DataColumn
            
            Private columnqPlanCode As DataColumn
            
            ''' <summary>
            ''' AccDate, ValueDate, PayDate and RevDate are passed as Date values in AddUnitTrnRow,
            ''' and so is LastKeyInDate further down.
            ''' </summary>
            Private columnAccDate As DataColumn
            
            Private columnValueDate As DataColumn
            
            Private columnPayDate As DataColumn
            
            Private columnRevDate As DataColumn
            
            Private columnqTrnCode As DataColumn
            
            Private columnqFundCode As DataColumn
            
            ''' <summary>
            ''' Unlike its neighbours, this column has no AddUnitTrnRow parameter of its own. Its
            ''' slot, position 12 of the value array, is filled from an optional parent row or left
            ''' to the column default.
            ''' </summary>
            Private columnqAccountCode As DataColumn
            
            Private columnqAgentCode As DataColumn
            
            Private columnqEventID As DataColumn
            
            ''' <summary>
            ''' TransCost, TranUnits and CumUnits are passed as Decimal, so unit counts keep exact
            ''' fractional digits instead of binary floating-point approximations.
            ''' </summary>
            Private columnTransCost As DataColumn
            
            Private columnTranUnits As DataColumn
            
            Private columnCumUnits As DataColumn
            
            ''' <summary>
            ''' TranrPrice is a Double, as are UPFrCharRate, BaseCommRate and HWM, while the money
            ''' amounts around it are Decimal. In VB, arithmetic that mixes the two yields a Double.
            ''' </summary>
            Private columnTranrPrice As DataColumn
            
            Private columnGrossProceed As DataColumn
            
            Private columnUPFrCharRate As DataColumn
            
            Private columnUPFrCharAmt As DataColumn
            
            Private columnGSTAmount As DataColumn
            
            Private columnBaseCommRate As DataColumn
            
            Private columnBaseCommAmt As DataColumn
            
            Private columnBankChargesAmt As DataColumn
            
            Private columnCpgUpFrAmt As DataColumn
            
            Private columnCpgCommAmt As DataColumn
            
            Private columnUpfrontRebate As DataColumn
            
            Private columnCommAdj As DataColumn
            
            Private columnNetProceed As DataColumn
            
            Private columnServiceFee As DataColumn
            
            Private columnEffectiveCancelPrice As DataColumn
            
            Private columnSettleReconKey As DataColumn
            
            ''' <summary>
            ''' SettleFlag is passed as Short and ReversalFlag as Integer, so the two flags do not
            ''' share a type.
            ''' </summary>
            Private columnSettleFlag As DataColumn
            
            Private columnReversalFlag As DataColumn
            
            Private columnRevBy As DataColumn
            
            Private columnLastKeyInBy As DataColumn
            
            Private columnLastKeyInDate As DataColumn
            
            Private columnCummUnitForRedeem As DataColumn
            
            Private columnThirdPartyRefId As DataColumn
            
            Private columnEPFTransactionCode As DataColumn
            
            Private columnReleaseControl As DataColumn
            
            Private columnBankAccountNo As DataColumn
            
            ''' <summary>
            ''' RollCost is the only Boolean value that AddUnitTrnRow accepts.
            ''' </summary>
            Private columnRollCost As DataColumn
            
            Private columnqMasterID As DataColumn
            
            Private columnDistTaxableInc As DataColumn
            
            Private columnDistLocalTax As DataColumn
            
            Private columnDistForeignTax As DataColumn
            
            Private columnDistNonAllowExp As DataColumn
            
            Private columnDistNonTaxableInc As DataColumn
            
            Private columnDistDE As DataColumn
            
            Private columnRemarks As DataColumn
            
            Private columnDistUnits As DataColumn
            
            Private columnDistWTHTax As DataColumn
            
            ''' <summary>
            ''' HWM is the last element of the AddUnitTrnRow value array, so it must stay the final
            ''' column for ItemArray to line up.
            ''' </summary>
            Private columnHWM As DataColumn
            
            ''' <summary>
            ''' All four row events use the same UnitTrnRowChangeEventHandler delegate type, so one
            ''' handler method can be attached to any of them.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event UnitTrnRowChanging As UnitTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event UnitTrnRowChanged As UnitTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event UnitTrnRowDeleting As UnitTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event UnitTrnRowDeleted As UnitTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Returns the field cached by InitVars. The result is Nothing if InitVars has not run
            ''' or no column named ReleaseControl exists, because the DataColumnCollection indexer
            ''' returns Nothing for an unknown name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property ReleaseControlColumn() As DataColumn
                Get
                    Return Me.columnReleaseControl
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property BankAccountNoColumn() As DataColumn
                Get
                    Return Me.columnBankAccountNo
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property RollCostColumn() As DataColumn
                Get
                    Return Me.columnRollCost
                End Get
            End Property
            
            ''' <summary>
            ''' Gives callers the qMasterID column object, so they can read
            ''' row(table.qMasterIDColumn) without a string name lookup on every access.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            ''' <summary>
            ''' The Dist accessors from here on each return their matching cached field. Every Dist
            ''' value, including DistUnits and DistWTHTax, is passed as Decimal in AddUnitTrnRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property DistTaxableIncColumn() As DataColumn
                Get
                    Return Me.columnDistTaxableInc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property DistLocalTaxColumn() As DataColumn
                Get
                    Return Me.columnDistLocalTax
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property DistForeignTaxColumn() As DataColumn
                Get
                    Return Me.columnDistForeignTax
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property DistNonAllowExpColumn() As DataColumn
                Get
                    Return Me.columnDistNonAllowExp
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property DistNonTaxableIncColumn() As DataColumn
                Get
                    Return Me.columnDistNonTaxableInc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property DistDEColumn() As DataColumn
                Get
                    Return Me.columnDistDE
                End Get
            End Property
            
            ''' <summary>
            ''' Remarks is passed as a String. Like the other accessors, this returns the cached
            ''' reference and does no lookup of its own.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property RemarksColumn() As DataColumn
                Get
                    Return Me.columnRemarks
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property DistUnitsColumn() As DataColumn
                Get
                    Return Me.columnDistUnits
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property DistWTHTaxColumn() As DataColumn
                Get
                    Return Me.columnDistWTHTax
                End Get
            End Property
            
            ''' <summary>
            ''' HWM takes a Double in AddUnitTrnRow; this accessor exposes its column for typed
            ''' access or binding.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property HWMColumn() As DataColumn
                Get
                    Return Me.columnHWM
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every DataRow in Rows, including rows marked Deleted that have not yet been
            ''' accepted, so it can exceed the number of live transactions. Browsable(false) hides
            ''' it from property browsers.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Indexes Rows by position, from 0 to Count - 1, and casts the result to UnitTrnRow.
            ''' An out-of-range index throws IndexOutOfRangeException from the collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As UnitTrnRow
                Get
                    Return CType(Me.Rows(index),UnitTrnRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The row must be a detached row created by this table's NewRow. Rows.Add throws
            ''' ArgumentException if the row already belongs to a table, and ConstraintException if
            ''' it breaks a constraint such as a duplicate key.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub AddUnitTrnRow(ByVal row As UnitTrnRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, adds and returns a row in one call. The parent row parameter takes the place
            ''' of qAccountCode: its value at position 11 is copied into slot 12. With a parent,
            ''' slot 12 becomes parent(11); with Nothing, slot 12 stays Nothing and ItemArray leaves
            ''' that column at its default value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function AddUnitTrnRow( _
                        ByVal qTranID As String,  _
                        ByVal qOrderID As String,  _
                        ByVal qSettleID As String,  _
                        ByVal qChargeCode As String,  _
                        ByVal qCampaignCode As String,  _
                        ByVal qPlanCode As String,  _
                        ByVal AccDate As Date,  _
                        ByVal ValueDate As Date,  _
                        ByVal PayDate As Date,  _
                        ByVal RevDate As Date,  _
                        ByVal qTrnCode As String,  _
                        ByVal qFundCode As String,  _
                        ByVal parentUnsettleUnitTranRowByFK_UnitTrn_AccountCalsavo1 As UnsettleUnitTranRow,  _
                        ByVal qAgentCode As String,  _
                        ByVal qEventID As String,  _
                        ByVal TransCost As Decimal,  _
                        ByVal TranUnits As Decimal,  _
                        ByVal CumUnits As Decimal,  _
                        ByVal TranrPrice As Double,  _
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
                        ByVal ServiceFee As Decimal,  _
                        ByVal EffectiveCancelPrice As Decimal,  _
                        ByVal SettleReconKey As String,  _
                        ByVal SettleFlag As Short,  _
                        ByVal ReversalFlag As Integer,  _
                        ByVal RevBy As String,  _
                        ByVal LastKeyInBy As String,  _
                        ByVal LastKeyInDate As Date,  _
                        ByVal CummUnitForRedeem As Decimal,  _
                        ByVal ThirdPartyRefId As String,  _
                        ByVal EPFTransactionCode As String,  _
                        ByVal ReleaseControl As String,  _
                        ByVal BankAccountNo As String,  _
                        ByVal RollCost As Boolean,  _
                        ByVal qMasterID As String,  _
                        ByVal DistTaxableInc As Decimal,  _
                        ByVal DistLocalTax As Decimal,  _
                        ByVal DistForeignTax As Decimal,  _
                        ByVal DistNonAllowExp As Decimal,  _
                        ByVal DistNonTaxableInc As Decimal,  _
                        ByVal DistDE As Decimal,  _
                        ByVal Remarks As String,  _
                        ByVal DistUnits As Decimal,  _
                        ByVal DistWTHTax As Decimal,  _
                        ByVal HWM As Double) As UnitTrnRow
                ' NewRow creates a detached row with this table's schema and default values; it is
                ' not in Rows until the Add below.
                Dim rowUnitTrnRow As UnitTrnRow = CType(Me.NewRow,UnitTrnRow)
                ' Values must follow column ordinal order exactly, because ItemArray assigns by
                ' position: qTranID is ordinal 0, qFundCode 11, the Nothing placeholder 12 and HWM
                ' 55, 56 values in all. Reordering a schema column without reordering this array
                ' puts values into the wrong columns or fails on type conversion.
                Dim columnValuesArray() As Object = New Object() {qTranID, qOrderID, qSettleID, qChargeCode, qCampaignCode, qPlanCode, AccDate, ValueDate, PayDate, RevDate, qTrnCode, qFundCode, Nothing, qAgentCode, qEventID, TransCost, TranUnits, CumUnits, TranrPrice, GrossProceed, UPFrCharRate, UPFrCharAmt, GSTAmount, BaseCommRate, BaseCommAmt, BankChargesAmt, CpgUpFrAmt, CpgCommAmt, UpfrontRebate, CommAdj, NetProceed, ServiceFee, EffectiveCancelPrice, SettleReconKey, SettleFlag, ReversalFlag, RevBy, LastKeyInBy, LastKeyInDate, CummUnitForRedeem, ThirdPartyRefId, EPFTransactionCode, ReleaseControl, BankAccountNo, RollCost, qMasterID, DistTaxableInc, DistLocalTax, DistForeignTax, DistNonAllowExp, DistNonTaxableInc, DistDE, Remarks, DistUnits, DistWTHTax, HWM}
                ' Only a supplied parent replaces the placeholder. Passing Nothing is allowed and
                ' leaves the account code at the column default.
                If (Not (parentUnsettleUnitTranRowByFK_UnitTrn_AccountCalsavo1) Is Nothing) Then
                    ' Copies the parent's value at position 11, not the parent row itself, into
                    ' the account code slot, so the new row holds the same value as that parent
                    ' column.
                    columnValuesArray(12) = parentUnsettleUnitTranRowByFK_UnitTrn_AccountCalsavo1(11)
                End If
                ' Assigning ItemArray converts each element to its column's DataType. A value that
                ' cannot be converted throws here, before the row is added.
                rowUnitTrnRow.ItemArray = columnValuesArray
                ' Adding attaches the row and enforces the table's constraints, so a duplicate key
                ' or a null in a column that disallows nulls throws at this point.
                Me.Rows.Add(rowUnitTrnRow)
                ' The returned row is the same object that now sits in Rows, so later edits
                ' through it change the table directly.
                Return rowUnitTrnRow
            End Function
            
            ''' <summary>
            ''' Rows.Find searches the primary key. It returns Nothing when no row has this qTranID
            ''' and throws MissingPrimaryKeyException if the table has no primary key.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function FindByqTranID(ByVal qTranID As String) As UnitTrnRow
                Return CType(Me.Rows.Find(New Object() {qTranID}),UnitTrnRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' DataTable.Clone copies structure and constraints but no rows, and it builds the
                ' copy through CreateInstance, which is why this cast to UnitTrnDataTable
                ' succeeds.
                Dim cln As UnitTrnDataTable = CType(MyBase.Clone,UnitTrnDataTable)
                ' Rebinds the copy's cached fields to the copy's own columns; without this call,
                ' its typed column properties would not refer to its own columns.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Overridden so that base cloning and copying produce this typed table instead of a
            ''' plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New UnitTrnDataTable()
            End Function
            
            ''' <summary>
            ''' Refreshes all 56 cached column fields by name from Columns. It must run after the
            ''' columns exist, and again on any new copy of the table, as Clone does. A misspelled
            ''' or missing name leaves that field Nothing without raising an error.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                columnqTranID = Me.Columns("qTranID")
                columnqOrderID = Me.Columns("qOrderID")
                columnqSettleID = Me.Columns("qSettleID")
                columnqChargeCode = Me.Columns("qChargeCode")
                columnqCampaignCode = Me.Columns("qCampaignCode")
                columnqPlanCode = Me.Columns("qPlanCode")
                columnAccDate = Me.Columns("AccDate")
                columnValueDate = Me.Columns("ValueDate")
                columnPayDate = Me.Columns("PayDate")
                columnRevDate = Me.Columns("RevDate")
                columnqTrnCode = Me.Columns("qTrnCode")
                columnqFundCode = Me.Columns("qFundCode")
                ' The account code column is bound like the rest, even though AddUnitTrnRow fills
                ' it only from a parent row.
                columnqAccountCode = Me.Columns("qAccountCode")
                columnqAgentCode = Me.Columns("qAgentCode")
                columnqEventID = Me.Columns("qEventID")
                columnTransCost = Me.Columns("TransCost")
                columnTranUnits = Me.Columns("TranUnits")
                columnCumUnits = Me.Columns("CumUnits")
                columnTranrPrice = Me.Columns("TranrPrice")
                columnGrossProceed = Me.Columns("GrossProceed")
                columnUPFrCharRate = Me.Columns("UPFrCharRate")
                columnUPFrCharAmt = Me.Columns("UPFrCharAmt")
                columnGSTAmount = Me.Columns("GSTAmount")
                columnBaseCommRate = Me.Columns("BaseCommRate")
                columnBaseCommAmt = Me.Columns("BaseCommAmt")
                columnBankChargesAmt = Me.Columns("BankChargesAmt")
                columnCpgUpFrAmt = Me.Columns("CpgUpFrAmt")
                columnCpgCommAmt = Me.Columns("CpgCommAmt")
                columnUpfrontRebate = Me.Columns("UpfrontRebate")
                columnCommAdj = Me.Columns("CommAdj")
                columnNetProceed = Me.Columns("NetProceed")
                columnServiceFee = Me.Columns("ServiceFee")
                columnEffectiveCancelPrice = Me.Columns("EffectiveCancelPrice")
                columnSettleReconKey = Me.Columns("SettleReconKey")
                columnSettleFlag = Me.Columns("SettleFlag")
                columnReversalFlag = Me.Columns("ReversalFlag")
                columnRevBy = Me.Columns("RevBy")
                columnLastKeyInBy = Me.Columns("LastKeyInBy")
                columnLastKeyInDate = Me.Columns("LastKeyInDate")
                columnCummUnitForRedeem = Me.Columns("CummUnitForRedeem")
                columnThirdPartyRefId = Me.Columns("ThirdPartyRefId")
                columnEPFTransactionCode = Me.Columns("EPFTransactionCode")
                columnReleaseControl = Me.Columns("ReleaseControl")
                columnBankAccountNo = Me.Columns("BankAccountNo")
                columnRollCost = Me.Columns("RollCost")
                columnqMasterID = Me.Columns("qMasterID")
                columnDistTaxableInc = Me.Columns("DistTaxableInc")
                columnDistLocalTax = Me.Columns("DistLocalTax")
                columnDistForeignTax = Me.Columns("DistForeignTax")
                columnDistNonAllowExp = Me.Columns("DistNonAllowExp")
                columnDistNonTaxableInc = Me.Columns("DistNonTaxableInc")
                columnDistDE = Me.Columns("DistDE")
                columnRemarks = Me.Columns("Remarks")
                columnDistUnits = Me.Columns("DistUnits")
                columnDistWTHTax = Me.Columns("DistWTHTax")
                columnHWM = Me.Columns("HWM")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
