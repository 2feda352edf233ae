' Stand-in for FendarenControls.FendarenLookUpEdit (the maker's lookup editor). Written from its
' callers: a DevExpress LookUpEdit with one member of its own, SetMyValue, which selects a key
' given as text or value, now if the list is loaded, otherwise as soon as its data source is set.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository

Namespace FendarenControls

    Public Class FendarenLookUpEdit
        Inherits LookUpEdit

        Private _pendingValue As Object
        Private _hasPending As Boolean

        Public Sub New()
            AddHandler Properties.PropertiesChanged, AddressOf ApplyPendingValue
        End Sub

        ''' <summary>
        ''' Selects the row whose key matches value (compared as text, so "1" finds 1); an empty value
        ''' clears the selection. Before the list is loaded, the value waits for it.
        ''' </summary>
        Public Sub SetMyValue(ByVal value As Object)
            If value Is Nothing OrElse value Is DBNull.Value OrElse Convert.ToString(value) = "" Then
                _hasPending = False
                EditValue = Nothing
                Return
            End If
            _pendingValue = value
            _hasPending = True
            ApplyPendingValue(Me, EventArgs.Empty)
        End Sub

        Private Sub ApplyPendingValue(ByVal sender As Object, ByVal e As EventArgs)
            If Not _hasPending OrElse Properties.DataSource Is Nothing Then Return
            _hasPending = False
            Dim row As Object = Properties.GetDataSourceRowByKeyValue(_pendingValue)
            EditValue = If(row Is Nothing, _pendingValue, Properties.GetKeyValue(row))
        End Sub

    End Class

End Namespace
