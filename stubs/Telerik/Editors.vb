' Stand-in for Telerik's WinForms controls: the editors, buttons, boxes, panels and list view
' of the dialogs, each built on the matching Windows Forms control.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace Telerik.WinControls.Enumerations

    Public Enum ToggleState
        Off
        [On]
    End Enum

End Namespace

Namespace Telerik.WinControls.UI.Data

    Public Class PositionChangedEventArgs
        Inherits EventArgs
    End Class

End Namespace

Namespace Telerik.WinControls.UI

    Public Class RadTextBox
        Inherits TextBox
        Implements ISupportInitialize

        ''' <summary>
        ''' NullText is only stored in this stub and never drawn, unlike Telerik, whose RadTextBox
        ''' shows it as a hint while the box is empty.
        ''' </summary>
        Public Property NullText As String
        Public Property ThemeName As String

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RadButton
        Inherits Button
        Implements ISupportInitialize

        Public Property ThemeName As String

        Public Property ImageAlignment As ContentAlignment
            Get
                Return ImageAlign
            End Get
            Set(value As ContentAlignment)
                ImageAlign = value
            End Set
        End Property

        Public Property TextAlignment As ContentAlignment
            Get
                Return TextAlign
            End Get
            Set(value As ContentAlignment)
                TextAlign = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A NumericUpDown, which already supports BeginInit and EndInit.</summary>
    Public Class RadSpinEditor
        Inherits NumericUpDown

        Public ReadOnly Property RootElement As New RadRootElement
        Public Property ShowBorder As Boolean
        Public Property ThemeName As String
    End Class

    ''' <summary>A drop-down list; Items takes RadListDataItems or any value, shown by its text.</summary>
    Public Class RadDropDownList
        Inherits ComboBox
        Implements ISupportInitialize

        ''' <summary>Raised whenever the selected index changes, also when code sets it.</summary>
        Public Shadows Event SelectedIndexChanged(sender As Object, e As Data.PositionChangedEventArgs)

        Public Property DropDownAnimationEnabled As Boolean
        Public Shadows Property MaxDropDownItems As Integer
        Public Property ShowImageInEditorArea As Boolean
        Public Property ThemeName As String

        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDownList
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            ' The arguments carry no position here; Telerik's PositionChangedEventArgs reports the
            ' new position, so a handler must read SelectedIndex instead.
            RaiseEvent SelectedIndexChanged(Me, New Data.PositionChangedEventArgs)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RadListDataItem
        Public Property Text As String
        Public Property TextWrap As Boolean

        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

    ''' <summary>
    ''' A radio button; the buttons of one container exclude each other. ToggleStateChanged is
    ''' raised when it turns on and when it turns off.
    ''' </summary>
    Public Class RadRadioButton
        Inherits RadioButton
        Implements ISupportInitialize

        Public Event ToggleStateChanged(sender As Object, args As StateChangedEventArgs)
        Public Property ThemeName As String

        Public Property IsChecked As Boolean
            Get
                Return Checked
            End Get
            Set(value As Boolean)
                Checked = value
            End Set
        End Property

        Public Property ToggleState As Enumerations.ToggleState
            Get
                Return If(Checked, Enumerations.ToggleState.On, Enumerations.ToggleState.Off)
            End Get
            Set(value As Enumerations.ToggleState)
                Checked = value = Enumerations.ToggleState.On
            End Set
        End Property

        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            MyBase.OnCheckedChanged(e)
            ' This stub's StateChangedEventArgs holds no state, unlike Telerik's, which carries
            ' the new ToggleState; a handler must read ToggleState or IsChecked from the sender.
            RaiseEvent ToggleStateChanged(Me, New StateChangedEventArgs)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class StateChangedEventArgs
        Inherits EventArgs
    End Class

    ''' <summary>A group box whose HeaderText is its caption.</summary>
    Public Class RadGroupBox
        Inherits GroupBox
        Implements ISupportInitialize

        Public Property FooterImageIndex As Integer
        Public Property FooterImageKey As String
        Public Property HeaderImageIndex As Integer
        Public Property HeaderImageKey As String
        Public Property HeaderMargin As Padding
        Public Property ThemeName As String

        Public Property HeaderText As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RadLabel
        Inherits Label
    End Class

    ''' <summary>A horizontal line across the middle of its bounds.</summary>
    Public Class RadSeparator
        Inherits Control
        Implements ISupportInitialize

        Public Property ShadowOffset As Point
        Public Property ThemeName As String

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            ControlPaint.DrawBorder3D(e.Graphics, 0, Height \ 2 - 1, Width, 2, Border3DStyle.Etched, Border3DSide.Top)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A panel whose children go into PanelContainer, an inner panel that scrolls.</summary>
    Public Class RadScrollablePanel
        Inherits Panel
        Implements ISupportInitialize

        Public ReadOnly Property PanelContainer As New Panel
        Public ReadOnly Property RootElement As New RadRootElement
        Public Property ThemeName As String

        Public Sub New()
            Controls.Add(PanelContainer)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A list view in details view: columns of ListViewDetailColumn, rows of ListViewDataItem.</summary>
    Public Class RadListView
        Inherits ListView
        Implements ISupportInitialize

        Public Property AllowEdit As Boolean
        Public Property AllowRemove As Boolean
        Public Property GroupItemSize As Size
        Public Property ItemSize As Size
        Public Property ItemSpacing As Integer
        Public Property ThemeName As String
        ''' <summary>
        ''' ViewType is only stored: the list always stays in details view. In Telerik, ViewType
        ''' switches the control's layout.
        ''' </summary>
        Public Property ViewType As ListViewType

        Public Sub New()
            View = View.Details
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Enum ListViewType
        DetailsView
    End Enum

    Public Class ListViewDetailColumn
        Inherits ColumnHeader

        Public Sub New(name As String, headerText As String)
            Me.Name = name
            Text = headerText
        End Sub

        Public Property HeaderText As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property
    End Class

    Public Class ListViewDataItem
        Inherits ListViewItem

        ''' <summary>values holds the text of every column, the first column's included.</summary>
        Public Sub New(text As String, values As String())
            MyBase.New(values)
            Me.Text = text
        End Sub
    End Class

End Namespace
