' Stand-in for the VSTO ribbon runtime (Microsoft.Office.Tools.Ribbon). Each part draws itself with
' a Windows Forms control: the ribbon a tab control, a tab a page, a group a titled box sized to its
' visible items, a label a label and a button a button with image and text, so a change of Visible
' or Label shows at once.
Imports System.ComponentModel
Imports System.Collections.ObjectModel
Imports System.Drawing

Namespace Microsoft.Office.Tools.Ribbon

    Public Class RibbonUIEventArgs
        Inherits EventArgs
    End Class

    Public Class RibbonControlEventArgs
        Inherits EventArgs
    End Class

    Public Enum RibbonControlIdType
        Custom
        Office
    End Enum

    Public Class RibbonControlId
        Public Property ControlIdType As RibbonControlIdType
    End Class

    ''' <summary>Creates the ribbon's parts and keeps every ribbon made with it.</summary>
    Public Class RibbonFactory
        Friend ReadOnly Ribbons As New List(Of RibbonBase)

        Public Function CreateRibbonTab() As RibbonTab
            Return New RibbonTab()
        End Function

        Public Function CreateRibbonGroup() As RibbonGroup
            Return New RibbonGroup()
        End Function

        Public Function CreateRibbonLabel() As RibbonLabel
            Return New RibbonLabel()
        End Function

        Public Function CreateRibbonButton() As RibbonButton
            Return New RibbonButton()
        End Function
    End Class

    ''' <summary>A list whose items' controls are put into a container control as they are added.</summary>
    Public Class RibbonItems(Of T As RibbonComponent)
        Inherits Collection(Of T)
        Private ReadOnly container As Control

        Friend Sub New(ByVal container As Control)
            Me.container = container
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As T)
            MyBase.InsertItem(index, item)
            container.Controls.Add(item.View)
        End Sub
    End Class

    Public MustInherit Class RibbonComponent
        Private isVisible As Boolean = True

        Protected Sub New(ByVal view As Control)
            Me.View = view
        End Sub

        ''' <summary>The Windows Forms control that draws this part.</summary>
        Public ReadOnly Property View As Control
        Public Property Name As String

        Public Property Label As String
            Get
                Return View.Text
            End Get
            Set(ByVal value As String)
                View.Text = value
            End Set
        End Property

        ''' <summary>What the add-in set, whether or not the window is on screen yet.</summary>
        Public Property Visible As Boolean
            Get
                Return isVisible
            End Get
            Set(ByVal value As Boolean)
                isVisible = value
                View.Visible = value
            End Set
        End Property

        Public Sub SuspendLayout()
            View.SuspendLayout()
        End Sub

        Public Sub ResumeLayout(ByVal performLayout As Boolean)
            View.ResumeLayout(performLayout)
        End Sub

        Public Sub PerformLayout()
            View.PerformLayout()
        End Sub

        Friend Shared Function NewPanel(ByVal direction As FlowDirection) As FlowLayoutPanel
            Return New FlowLayoutPanel With {.AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink, .FlowDirection = direction, .WrapContents = False}
        End Function
    End Class

    Public Class RibbonTab
        Inherits RibbonComponent

        Friend Sub New()
            MyBase.New(New TabPage())
            Dim panel = NewPanel(FlowDirection.LeftToRight)
            View.Controls.Add(panel)
            Groups = New RibbonItems(Of RibbonGroup)(panel)
        End Sub

        Public ReadOnly Property ControlId As New RibbonControlId
        Public ReadOnly Property Groups As RibbonItems(Of RibbonGroup)
    End Class

    Public Class RibbonGroup
        Inherits RibbonComponent

        Friend Sub New()
            MyBase.New(New GroupBox With {.AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink})
            Dim panel = NewPanel(FlowDirection.LeftToRight)
            panel.Location = View.DisplayRectangle.Location
            View.Controls.Add(panel)
            Items = New RibbonItems(Of RibbonComponent)(panel)
        End Sub

        Public ReadOnly Property Items As RibbonItems(Of RibbonComponent)
    End Class

    Public Class RibbonLabel
        Inherits RibbonComponent

        Friend Sub New()
            MyBase.New(New Label With {.AutoSize = True})
        End Sub
    End Class

    Public Class RibbonButton
        Inherits RibbonComponent

        Public Event Click(ByVal sender As Object, ByVal e As RibbonControlEventArgs)

        Friend Sub New()
            MyBase.New(New Button With {.AutoSize = True, .TextImageRelation = TextImageRelation.ImageAboveText})
            AddHandler View.Click, Sub() RaiseEvent Click(Me, New RibbonControlEventArgs())
        End Sub

        Public Property ControlSize As Microsoft.Office.Core.RibbonControlSize

        Public Property ShowImage As Boolean

        Public Property Image As Image
            Get
                Return CType(View, Button).Image
            End Get
            Set(ByVal value As Image)
                CType(View, Button).Image = value
            End Set
        End Property
    End Class

    Public Class RibbonBase
        Inherits Component

        Public Event Load(ByVal sender As Object, ByVal e As RibbonUIEventArgs)

        Public Sub New(ByVal factory As RibbonFactory)
            Me.Factory = factory
            Tabs = New RibbonItems(Of RibbonTab)(View)
            factory.Ribbons.Add(Me)
        End Sub

        Public ReadOnly Property Factory As RibbonFactory
        Public ReadOnly Property Tabs As RibbonItems(Of RibbonTab)
        Public ReadOnly Property View As New TabControl With {.Dock = DockStyle.Top, .Height = 140}
        Public Property Name As String
        Public Property RibbonType As String

        ''' <summary>Puts the ribbon at the top of the host's window and raises Load, as Office does.</summary>
        Public Sub Show(ByVal window As Control)
            window.Controls.Add(View)
            RaiseEvent Load(Me, New RibbonUIEventArgs())
        End Sub
    End Class

    Public Class RibbonCollectionBase
        Private ReadOnly factory As RibbonFactory

        Protected Sub New(ByVal factory As RibbonFactory)
            Me.factory = factory
        End Sub

        Protected Function GetRibbon(Of T As RibbonBase)() As T
            Return factory.Ribbons.OfType(Of T)().FirstOrDefault()
        End Function
    End Class
End Namespace

Namespace Microsoft.Office.Core
    ''' <summary>Stand-in for Office's core RibbonControlSize.</summary>
    Public Enum RibbonControlSize
        RibbonControlSizeRegular
        RibbonControlSizeLarge
    End Enum
End Namespace

Namespace Microsoft.Office.Tools.Excel
    ''' <summary>Stand-in for the VSTO runtime's factory that the host hands an add-in.</summary>
    Public Class ApplicationFactory
        Private ReadOnly ribbonFactory As New Ribbon.RibbonFactory

        Public Function GetRibbonFactory() As Ribbon.RibbonFactory
            Return ribbonFactory
        End Function
    End Class
End Namespace
