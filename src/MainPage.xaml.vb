' Fills a Telerik grid with ten sample customers grouped by company name, and a mouse handler
' reports the current row's CustomerID.
Imports System.Windows
Imports System.Windows.Controls
Imports Telerik.Windows.Controls

Partial Public Class MainPage
    Inherits UserControl

    Public Sub New()
        InitializeComponent()
        ' IDs run 0 to 9, giving CompanyName0 to CompanyName9, so every name is unique and each
        ' group holds one row.
        Me.RadGridView1.ItemsSource = Enumerable.Range(0, 10).Select(Function(i) New Customer With {.CustomerID = i, .CompanyName = String.Format("CompanyName{0}", i)})
        Me.RadGridView1.GroupDescriptors.Add(New Telerik.Windows.Data.GroupDescriptor With {.Member = "CompanyName"})
    End Sub


    Private Sub RadGridView_MouseLeftButtonDown(sender As Object, e As System.Windows.Input.MouseButtonEventArgs)
        ' The cast to Customer holds because the grid's source yields only Customer objects.
        MessageBox.Show(String.Format("Current item is {0}", If(Me.RadGridView1.CurrentItem Is Nothing, "Nothing", CType(Me.RadGridView1.CurrentItem, Customer).CustomerID)))
    End Sub

End Class

Public Class Customer
    Public Property CustomerID As Integer
    Public Property CompanyName As String
End Class
