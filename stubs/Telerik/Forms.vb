' Stand-in for Telerik's WinForms controls: the forms (RadForm, RadRibbonForm), their root
' element, the theme component, the status strip and the docking types Frm_Main declares.
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace Telerik.WinControls

    Public Enum RadAutoSizeMode
        WrapAroundChildren
    End Enum

    ''' <summary>Holds the root element settings the designers write; they have no effect here.</summary>
    Public Class RadRootElement
        Public Property ApplyShapeToControl As Boolean
        Public Property AutoSizeMode As RadAutoSizeMode
        Public Property StretchVertically As Boolean
        Public Property Padding As Padding
    End Class

End Namespace

Namespace Telerik.WinControls.UI

    Public Class RadForm
        Inherits Form
        Implements ISupportInitialize

        Public Property ThemeName As String
        Public ReadOnly Property RootElement As New RadRootElement

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RadRibbonForm
        Inherits RadForm
    End Class

    Public Class RadStatusStrip
        Inherits StatusStrip
    End Class

End Namespace

Namespace Telerik.WinControls.UI.Docking

    Public Class ToolTabStrip
    End Class

    Public Class DocumentTabStrip
    End Class

    Public Class DocumentWindow
    End Class

End Namespace

Namespace Telerik.WinControls.Themes

    Public Class BreezeTheme
        Inherits Component
    End Class

End Namespace
