Imports System.Collections.ObjectModel
Imports System.Collections.Specialized
Imports DevExpress.XtraEditors
Imports DevExpressLib.ComboBoxEditL
Imports DevExpressLib.ComboBoxEditL.Extensions

Public Class CollectionEvents

    ''' <summary>
    ''' Combo box that every collection change is written to; it is set once, by the constructor.
    ''' </summary>
    Private ReadOnly _comboBox As ComboBoxEditL
    ''' <summary>
    ''' Each entry becomes one combo item that carries its Value and Text, plus an ItemData holding
    ''' its ItemName and Score.
    ''' </summary>
    Public Property Items As New ObservableCollection(Of ItemsCollection)

    Public Sub New(comboBox As ComboBoxEditL)
        Me._comboBox = comboBox
        ' Only this collection instance is watched; a later assignment to Items is not tracked.
        AddHandler Items.CollectionChanged,
                   Sub(sender, e)
                       Call ComboItemsChanged(e)
                   End Sub
    End Sub

    ''' <summary>
    ''' Turns each change to Items into matching edits on the combo's item list, so the combo
    ''' follows the collection.
    ''' </summary>
    Public Sub ComboItemsChanged(e As NotifyCollectionChangedEventArgs)
        Select Case e.Action
            Case NotifyCollectionChangedAction.Add
                ' One Add event can carry several new items, and each is passed to AddItem in the
                ' order it was given.
                For Each item As ItemsCollection In e.NewItems.Cast(Of ItemsCollection)()
                    _comboBox.AddItem(item.Value, item.Text, New ItemData() With {.Name = item.ItemName, .Score = item.Score})
                Next
            Case NotifyCollectionChangedAction.Remove
                For Each item As ItemsCollection In e.OldItems.Cast(Of ItemsCollection)()
                    ' Matched by Value, so with duplicate values the first combo entry holding it
                    ' is removed.
                    Dim index As Integer = _comboBox.Properties.Items.Cast(Of ComboItem)().ToList().FindIndex(Function(it) it.Value = item.Value)
                    _comboBox.Properties.Items.RemoveAt(index)
                Next
            Case NotifyCollectionChangedAction.Reset
                ' Items.Clear() raises Reset without OldItems, so the list is emptied wholesale.
                _comboBox.Properties.Items.Clear()
            Case NotifyCollectionChangedAction.Replace
                ' Assigning through the collection's indexer raises Replace with exactly one old
                ' item and one new item.
                Dim oldItem As ItemsCollection = CType(e.OldItems(0), ItemsCollection)
                Dim newItem As ItemsCollection = CType(e.NewItems(0), ItemsCollection)
                Dim index As Integer = _comboBox.Properties.Items.Cast(Of ComboItem)().ToList().FindIndex(Function(it) it.Value = oldItem.Value)
                _comboBox.Properties.Items.RemoveAt(index)
                ' AddItem puts the new entry in the last slot, so the next steps move it back to
                ' the replaced item's position; e.g. with A,B,C and B replaced by D, the list
                ' becomes A,C, then A,C,D, and then A,D,C.
                _comboBox.AddItem(newItem.Value, newItem.Text, New ItemData() With {.Name = newItem.ItemName, .Score = newItem.Score})
                Dim last As Integer = _comboBox.Properties.Items.Count - 1
                Dim added As Object = _comboBox.Properties.Items(last)
                _comboBox.Properties.Items.RemoveAt(last)
                _comboBox.Properties.Items.Insert(index, added)
            Case NotifyCollectionChangedAction.Move
        End Select
    End Sub
End Class
