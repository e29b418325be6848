' Stand-in for Telerik's RadGridView, which no registry here serves: only what MainWindow uses.
' WPF's own DataGrid lists and edits the rows; the xmlns below maps MainWindow.xaml's telerik prefix here.
Imports System.Windows.Controls
Imports System.Windows.Markup

<Assembly: XmlnsDefinition("http://schemas.telerik.com/2008/xaml/presentation", "Telerik.Windows.Controls")>

Namespace Telerik.Windows.Controls
    Public Class RadGridView
        Inherits DataGrid
    End Class
End Namespace
