' Orders client rows, Syncfusion grid groups or plain values by the integer each converts to, as a
' custom grid sort comparer. The grid sets SortDirection, and Compare reads it to reverse the
' order when descending.
Imports Syncfusion.Data

Public Class ComparaClienName
    Implements Collections.Generic.IComparer(Of Object)
    Implements ISortDirection

    Private _SortDirectioon As System.ComponentModel.ListSortDirection

    Public Property SortDirection As System.ComponentModel.ListSortDirection Implements ISortDirection.SortDirection
        Get
            Return _SortDirectioon
        End Get
        Set(ByVal Value As System.ComponentModel.ListSortDirection)
            _SortDirectioon = Value
        End Set


    End Property
    Public Function Compare(x As Object, y As Object) As Integer Implements System.Collections.Generic.IComparer(Of Object).Compare

        Dim IntXVal As Integer
        Dim IntyVal As Integer

        ' The branch is chosen from x alone, so y must be of the same kind; group keys and other
        ' values pass through CStr and are then converted to Integer.
        If (x.GetType() = GetType(GESTIONE_COMMESSEDataSet.CLIENTIRow)) Then
            IntXVal = CInt(DirectCast(x, GESTIONE_COMMESSEDataSet.CLIENTIRow).Ditta)
            IntyVal = CInt(DirectCast(y, GESTIONE_COMMESSEDataSet.CLIENTIRow).Ditta)
        ElseIf (x.GetType() = GetType(Syncfusion.Data.Group)) Then
            ' ''Assign key
            IntXVal = CStr(DirectCast(x, Syncfusion.Data.Group).Key).ToString
            IntyVal = CStr(DirectCast(y, Syncfusion.Data.Group).Key).ToString
        Else
            IntXVal = CStr(x).ToString
            IntyVal = CStr(y).ToString
        End If

        ' For 3 versus 7, CompareTo gives -1, which stays -1 ascending and becomes 1 descending.
        Dim result As Integer = IntXVal.CompareTo(IntyVal)

        If (result > 0) Then

            Return If(Me.SortDirection = System.ComponentModel.ListSortDirection.Ascending, 1, -1)
        ElseIf (result = -1) Then
            Return If(Me.SortDirection = System.ComponentModel.ListSortDirection.Ascending, -1, 1)
        Else
            Return 0
        End If

    End Function
End Class
