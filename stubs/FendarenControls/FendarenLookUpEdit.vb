' Stand-in for FendarenControls.FendarenLookUpEdit (the maker's lookup editor). Written from its
' callers: a DevExpress LookUpEdit with one member of its own, SetMyValue, which gives it a key as
' text or value at once, and selects that key's row now if the list is loaded, otherwise as soon as
' its data source is set.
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
        ''' Gives the value at once and selects the row whose key matches it (compared as text, so "1"
        ''' finds 1); an empty value clears the selection. Before the list is loaded, the row waits for it.
        ''' </summary>
        Public Sub SetMyValue(ByVal value As Object)
            If value Is Nothing OrElse value Is DBNull.Value OrElse Convert.ToString(value) = "" Then
                _hasPending = False
                EditValue = Nothing
                Return
            End If
            _pendingValue = value
            _hasPending = True
            EditValue = value
            ApplyPendingValue(Me, EventArgs.Empty)
        End Sub

        Private Sub ApplyPendingValue(ByVal sender As Object, ByVal e As EventArgs)
            If Not _hasPending OrElse Properties.DataSource Is Nothing Then Return
            If Not Equals(EditValue, _pendingValue) Then _hasPending = False : Return
            Dim row As Object = Properties.GetDataSourceRowByKeyValue(_pendingValue)
            If row Is Nothing Then Return
            _hasPending = False
            EditValue = Properties.GetKeyValue(row)
        End Sub

    End Class

End Namespace
