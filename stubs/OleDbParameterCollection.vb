' Stand-in for the Jet OLE DB provider's OleDbParameterCollection. A name is looked up as OLE DB
' does it: the exact name first, then ignoring case; an unknown name throws.
Imports System.Data.Common

Namespace Global.System.Data.OleDb

    Public Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly items As New ArrayList

        Public Overrides Function IndexOf(ByVal parameterName As String) As Integer
            For i As Integer = 0 To items.Count - 1
                If CType(items(i), DbParameter).ParameterName = parameterName Then Return i
            Next
            For i As Integer = 0 To items.Count - 1
                If String.Equals(CType(items(i), DbParameter).ParameterName, parameterName, StringComparison.OrdinalIgnoreCase) Then Return i
            Next
            Return -1
        End Function

        Protected Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            Dim i As Integer = IndexOf(parameterName)
            If i < 0 Then Throw New IndexOutOfRangeException("An OleDbParameter with ParameterName '" & parameterName & "' is not contained by this OleDbParameterCollection.")
            Return GetParameter(i)
        End Function

        Protected Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return CType(items(index), DbParameter)
        End Function

        Protected Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            items(index) = value
        End Sub

        Protected Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            ' With an unknown name IndexOf gives -1, so ArrayList throws
            ' ArgumentOutOfRangeException here, where the real collection throws
            ' IndexOutOfRangeException naming the parameter.
            items(IndexOf(parameterName)) = value
        End Sub

        Public Overrides Function Add(ByVal value As Object) As Integer
            ' Takes any object, null included, while the real collection rejects null, values that
            ' are not OleDbParameter, and a parameter already held by another collection.
            Return items.Add(value)
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            items.AddRange(values)
        End Sub

        Public Overrides Sub Clear()
            items.Clear()
        End Sub

        Public Overrides Function Contains(ByVal value As Object) As Boolean
            Return items.Contains(value)
        End Function

        Public Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            items.CopyTo(array, index)
        End Sub

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return items.Count
            End Get
        End Property

        Public Overrides Function GetEnumerator() As IEnumerator
            Return items.GetEnumerator()
        End Function

        Public Overrides Function IndexOf(ByVal value As Object) As Integer
            Return items.IndexOf(value)
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            items.Insert(index, value)
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            items.Remove(value)
        End Sub

        Public Overrides Sub RemoveAt(ByVal index As Integer)
            items.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(ByVal parameterName As String)
            ' Same as SetParameter by name: an unknown name gives ArgumentOutOfRangeException
            ' instead of the real IndexOutOfRangeException.
            items.RemoveAt(IndexOf(parameterName))
        End Sub

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return items.SyncRoot
            End Get
        End Property
    End Class

End Namespace
