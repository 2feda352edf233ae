' Adds two object-array fields to the partial class; both stay Nothing until assigned.
Imports System.Data.SqlClient
Imports System.ServiceModel
Imports System.Math
Imports DevExpress.XtraEditors
Imports System.Transactions
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress
Imports FendarenControls


Partial Public Class UcHomeIncomeDistributionEvent
    ''' <summary>
    ''' Indexing this before an array is assigned throws NullReferenceException.
    ''' </summary>
    Dim objReInv() As Object
    Dim objNewEvent() As Object


End Class
