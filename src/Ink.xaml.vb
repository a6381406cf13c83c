' Code-behind for a XAML user control that only loads its markup.
Imports System.Windows.Ink
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Media.Animation

Partial Public Class Ink
	Inherits UserControl
   
	''' <summary>
	''' InitializeComponent builds the elements that the markup declares.
	''' </summary>
	Public Sub New()
		InitializeComponent()
	End Sub


End Class
