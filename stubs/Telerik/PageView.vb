' Stand-in for Telerik's WinForms controls: RadPageView and its pages, built on TabControl and
' TabPage.
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace Telerik.WinControls.UI

    Public Class RadPageView
        Inherits TabControl
        Implements ISupportInitialize

        Private ReadOnly strip As New RadPageViewStripElement
        Public Property ThemeName As String

        ''' <summary>The page shown; its Text is the tab's caption.</summary>
        Public Property SelectedPage As RadPageViewPage
            Get
                Return SelectedTab
            End Get
            Set(value As RadPageViewPage)
                SelectedTab = value
            End Set
        End Property

        Public Function GetChildAt(index As Integer) As RadPageViewStripElement
            Return strip
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RadPageViewPage
        Inherits TabPage
    End Class

    ''' <summary>Keeps the strip settings the designers write; they have no effect here.</summary>
    Public Class RadPageViewStripElement
        Public Property StripButtons As StripViewButtons
    End Class

    Public Enum StripViewButtons
        All = -1
    End Enum

End Namespace
