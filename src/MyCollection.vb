' Holds a list of Row records for data binding. It reports insertions, deletions and resets to
' bound controls through ListChanged, and it refuses sorting, searching and indexing.
' CollectionBase's insert and remove hooks feed OnListChanged, so each Add, AddNew, Remove or
' RemoveAt notifies subscribers. Init rebuilds a fixed-size block of empty rows, and Assign copies
' another collection's values onto that block. RemoveAndShiftAt moves values between rows without
' changing Count, and it announces this through RemoveRow instead of ListChanged.
Imports System.ComponentModel

Public Class MyCollection
    Inherits CollectionBase
    Implements IBindingList
#Region "Member Variables"
    ''' <summary>
    ''' This value is Shared, so it sets the size Init builds for every instance. Changing it
    ''' affects all collections at once.
    ''' </summary>
    Public Shared rows As Integer = 22 'Total Row
#End Region

    Public Sub Add(ByVal [record] As Row)
        List.Add([record])
    End Sub

    Default Public ReadOnly Property Item(ByVal idx As Integer) As Row
        Get
            Return DirectCast(List(idx), Row)
        End Get
    End Property

    Public Function IndexOf(ByVal [record] As Row) As Integer
        Return List.IndexOf([record])
    End Function

    Function AddNew() As Object Implements IBindingList.AddNew
        Dim rec = New Row(0)
        ' Appending through List runs OnInsertComplete, so bound controls receive ItemAdded for
        ' the new record.
        List.Add(rec)
        Return rec
    End Function

    ReadOnly Property AllowEdit As Boolean Implements IBindingList.AllowEdit
        Get
            Return True
        End Get
    End Property

    ReadOnly Property AllowNew As Boolean Implements IBindingList.AllowNew
        Get
            Return True
        End Get
    End Property

    ReadOnly Property AllowRemove As Boolean Implements IBindingList.AllowRemove
        Get
            Return True
        End Get
    End Property

    Private Event listChangedHandler As ListChangedEventHandler

    ''' <summary>
    ''' Subscriptions are stored in the private listChangedHandler. The RaiseEvent block is empty,
    ''' so notifications have to go through OnListChanged.
    ''' </summary>
    Public Custom Event ListChanged As ListChangedEventHandler Implements IBindingList.ListChanged
        AddHandler(ByVal value As ListChangedEventHandler)
            AddHandler listChangedHandler, value
        End AddHandler
        RemoveHandler(ByVal value As ListChangedEventHandler)
            RemoveHandler listChangedHandler, value
        End RemoveHandler
        RaiseEvent(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs)
        End RaiseEvent
    End Event

    Friend Sub OnListChanged(ByVal args As ListChangedEventArgs)
        RaiseEvent listChangedHandler(Me, args)
    End Sub

    ''' <summary>
    ''' CollectionBase calls this after Remove or RemoveAt, but not after Clear. That is why Init
    ''' follows Clear with a Reset.
    ''' </summary>
    Protected Overrides Sub OnRemoveComplete(ByVal index As Integer, ByVal value As Object)
        OnListChanged(New ListChangedEventArgs(ListChangedType.ItemDeleted, index))
    End Sub

    Protected Overrides Sub OnInsertComplete(ByVal index As Integer, ByVal value As Object)
        OnListChanged(New ListChangedEventArgs(ListChangedType.ItemAdded, index))
    End Sub

    Sub AddIndex(ByVal pd As PropertyDescriptor) Implements IBindingList.AddIndex
        Throw New NotSupportedException()
    End Sub

    Sub ApplySort(ByVal pd As PropertyDescriptor, ByVal dir As ListSortDirection) Implements IBindingList.ApplySort
        Throw New NotSupportedException()
    End Sub

    Function Find(ByVal [property] As PropertyDescriptor, ByVal key As Object) As Integer Implements IBindingList.Find
        Throw New NotSupportedException()
    End Function

    ReadOnly Property IsSorted As Boolean Implements IBindingList.IsSorted
        Get
            Return False
        End Get
    End Property

    Sub RemoveIndex(ByVal pd As PropertyDescriptor) Implements IBindingList.RemoveIndex
        Throw New NotSupportedException()
    End Sub

    Sub RemoveSort() Implements IBindingList.RemoveSort
        Throw New NotSupportedException()
    End Sub

    ReadOnly Property SortDirection As ListSortDirection Implements IBindingList.SortDirection
        Get
            Throw New NotSupportedException()
        End Get
    End Property

    ReadOnly Property SortProperty As PropertyDescriptor Implements IBindingList.SortProperty
        Get
            Throw New NotSupportedException()
        End Get
    End Property

    ReadOnly Property SupportsChangeNotification As Boolean Implements IBindingList.SupportsChangeNotification
        Get
            Return True
        End Get
    End Property

    ReadOnly Property SupportsSearching As Boolean Implements IBindingList.SupportsSearching
        Get
            Return False
        End Get
    End Property

    ReadOnly Property SupportsSorting As Boolean Implements IBindingList.SupportsSorting
        Get
            Return False
        End Get
    End Property

    ''' <summary>
    ''' Init rebuilds rows empty rows first, and values are then copied by index. If the source
    ''' holds more than rows items, empty rows are added to match.
    ''' </summary>
    Public Sub Assign(ByVal fCollection As MyCollection)
        Init()
        For i = 0 To fCollection.Count - 1
            If i >= Count Then Add(New Row(Nothing))
            ' Values are copied in place with SetValue, so these copies raise no ListChanged from
            ' Assign itself. Rows at positions past the source's count stay as Init left them.
            Item(i).SetValue(fCollection(i).Val)
        Next
    End Sub

    Public Sub Invalidate()
        OnListChanged(New ListChangedEventArgs(ListChangedType.Reset, 0))
    End Sub

    Public Sub Init()
        ' Clear removes rows without any ItemDeleted notifications. The Reset from Invalidate
        ' tells bound controls to reload, and each following Add raises ItemAdded.
        Clear()
        Invalidate()
        For i = 0 To rows - 1
            Add(New Row(Nothing))
        Next
    End Sub

    ''' <summary>
    ''' Overwrites row i with the value from the row before it, so each value from rows 0 to i-1
    ''' moves one index higher. Row 0 keeps its value, and Count is unchanged. For example, A,B,C,D
    ''' with i=2 becomes A,A,B,D. With i=0 nothing moves, and an i at or past Count throws from
    ''' Item.
    ''' </summary>
    Public Sub RemoveAndShiftAt(ByVal i As Integer)
        For index = i To 1 Step -1
            Item(index).SetValue(Item(index - 1).Val)
        Next
        ' No ListChanged is raised for the moved values. RemoveRow subscribers are notified
        ' instead, even when i is 0 and nothing moved.
        OnRemoveRow(New EventArgs())
    End Sub

#Region " Occurs when Row is Removed "
    Private Event removeRowHandler As EventHandler

    Public Custom Event RemoveRow As EventHandler
        AddHandler(ByVal value As EventHandler)
            AddHandler removeRowHandler, value
        End AddHandler
        RemoveHandler(ByVal value As EventHandler)
            RemoveHandler removeRowHandler, value
        End RemoveHandler
        RaiseEvent(ByVal sender As Object, ByVal e As EventArgs)
        End RaiseEvent
    End Event

    ''' <summary>
    ''' Raises the private removeRowHandler directly, because the public RemoveRow event's
    ''' RaiseEvent block is empty.
    ''' </summary>
    Friend Sub OnRemoveRow(ByVal args As EventArgs)
        RaiseEvent removeRowHandler(Me, args)
    End Sub
#End Region
End Class
