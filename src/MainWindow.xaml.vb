' Creates ten sample items after InitializeComponent has built the grids, then gives all three
' grids the same list, so they share one set of Item objects.
Imports System.Collections.Generic
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Documents
Imports System.ComponentModel
Imports Telerik.Windows.Controls
Imports Telerik.Windows.Data
''' <summary>
''' Interaction logic for MainWindow.xaml
''' </summary>
Partial Public Class MainWindow
    Inherits Window
    Public Sub New()
        InitializeComponent()
        Dim itemList As New List(Of Item)
        For i = 0 To 9
            ' With i from 0 to 9, prices run 0, 10, 20 and so on up to 90.
            itemList.Add(New Item() With {.ID = i, .Description = "Item" & i, .Price = i * 10})
        Next
        RadGridView1.ItemsSource = itemList
        RadGridView2.ItemsSource = itemList
        RadGridView3.ItemsSource = itemList
    End Sub
End Class
