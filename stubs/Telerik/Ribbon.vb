' Stand-in for Telerik's WinForms controls: the ribbon (RadRibbonBar with its tabs, groups,
' buttons and application menu items) and the RadItem base those items share.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace Telerik.WinControls

    ''' <summary>A list that hands every item added to it to its owner, which shows it.</summary>
    Public Class RadCollection(Of T)
        Inherits Collection(Of T)

        Private ReadOnly added As Action(Of T)

        Friend Sub New(added As Action(Of T))
            Me.added = added
        End Sub

        Public Sub AddRange(ParamArray items() As T)
            For Each x In items
                Add(x)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item)
            added(item)
        End Sub
    End Class

    ''' <summary>
    ''' A ribbon item. Text and Enabled live on the Windows Forms object that shows it (a tab page,
    ''' group box, button or menu item), so Enabled reads False while a containing group is disabled.
    ''' </summary>
    Public MustInherit Class RadItem
        Friend ReadOnly Visual As Object

        Public Event Click As EventHandler
        Public Property Name As String

        Protected Sub New(visual As Object)
            Me.Visual = visual
        End Sub

        Public Property Text As String
            Get
                Return Visual.Text
            End Get
            Set(value As String)
                Visual.Text = value
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return Visual.Enabled
            End Get
            Set(value As Boolean)
                Visual.Enabled = value
            End Set
        End Property

        ''' <summary>Raises Click, as a user's click would: nothing happens while disabled.</summary>
        Public Sub PerformClick()
            If Enabled Then RaiseEvent Click(Me, EventArgs.Empty)
        End Sub

        ''' <summary>Items added to the returned list are shown in a row inside parent.</summary>
        Friend Shared Function ItemsIn(parent As Control) As RadCollection(Of RadItem)
            Dim row As New FlowLayoutPanel With {.AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink,
                .WrapContents = False, .Location = parent.DisplayRectangle.Location}
            parent.Controls.Add(row)
            Return New RadCollection(Of RadItem)(Sub(i) row.Controls.Add(CType(i.Visual, Control)))
        End Function
    End Class

End Namespace

Namespace Telerik.WinControls.UI

    Public Class RadRibbonBar
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly tabs As New TabControl With {.Dock = DockStyle.Fill}
        Private ReadOnly appMenu As New ToolStripMenuItem("Menu")

        Public ReadOnly Property CommandTabs As New RadCollection(Of RadItem)(Sub(t) tabs.TabPages.Add(CType(t.Visual, TabPage)))
        Public ReadOnly Property StartMenuItems As New RadCollection(Of RadItem)(Sub(m) appMenu.DropDownItems.Add(CType(m.Visual, ToolStripItem)))
        Public Property ThemeName As String

        Public Sub New()
            Dock = DockStyle.Top
            Height = 150
            Dim strip As New MenuStrip
            strip.Items.Add(appMenu)
            Controls.Add(tabs)
            Controls.Add(strip)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RibbonTab
        Inherits RadItem

        Public ReadOnly Property Items As RadCollection(Of RadItem)
        Public Property IsSelected As Boolean

        Public Sub New()
            MyBase.New(New TabPage)
            Items = ItemsIn(CType(Visual, Control))
        End Sub
    End Class

    ''' <summary>A captioned box of buttons; disabling it disables the buttons in it.</summary>
    Public Class RadRibbonBarGroup
        Inherits RadItem

        Public ReadOnly Property Items As RadCollection(Of RadItem)

        Public Sub New()
            MyBase.New(New GroupBox With {.AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink})
            Items = ItemsIn(CType(Visual, Control))
        End Sub
    End Class

    Public Class RadButtonElement
        Inherits RadItem

        Public Sub New()
            MyBase.New(New Button With {.AutoSize = True, .MinimumSize = New Size(64, 64)})
            AddHandler CType(Visual, Button).Click, Sub() PerformClick()
        End Sub
    End Class

    Public Class RadMenuItem
        Inherits RadItem

        Public Sub New()
            MyBase.New(New ToolStripMenuItem)
            AddHandler CType(Visual, ToolStripMenuItem).Click, Sub() PerformClick()
        End Sub
    End Class

End Namespace
