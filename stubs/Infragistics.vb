' Stand-in for the third-party tab control and label that the registration wizard uses, which
' no registry serves: only the members that the form calls. The tab control holds the pages
' added to its Controls and shows only the selected tab's page; the wizard style (8) draws no
' tab headers, and this stand-in draws none in any style.
Imports System.ComponentModel

Namespace Infragistics.Win
    Public Enum UIElementBorderStyle
        RaisedSoft
    End Enum
End Namespace

Namespace Infragistics.Win.Misc
    Public Class UltraLabel
        Inherits Label

        Public Property BorderStyleOuter As Infragistics.Win.UIElementBorderStyle
    End Class
End Namespace

Namespace Infragistics.Win.UltraWinTabControl
    Public Enum UltraTabControlStyle
        Wizard = 8
    End Enum

    Public Enum UltraTabControlAction
        ActivateNextTab
        ActivatePreviousTab
    End Enum

    Public Class SelectedTabChangedEventArgs
        Inherits EventArgs
    End Class

    Public Class UltraTabPageControl
        Inherits Panel
    End Class

    ''' <summary>
    ''' Holds the controls shared by every tab; the wizard has none, and like every page that is
    ''' not the selected tab's, it stays hidden.
    ''' </summary>
    Public Class UltraTabSharedControlsPage
        Inherits UltraTabPageControl
    End Class

    Public Class UltraTab
        Friend m_TabControl As UltraTabControl

        Public Property Text As String
        Public Property ToolTipText As String
        Public Property Tag As Object
        Public Property TabPage As UltraTabPageControl

        Public ReadOnly Property TabControl As UltraTabControl
            Get
                Return m_TabControl
            End Get
        End Property

        Public ReadOnly Property Index As Integer
            Get
                Return m_TabControl.Tabs.IndexOf(Me)
            End Get
        End Property
    End Class

    Public Class TabCollection
        Inherits System.Collections.ObjectModel.Collection(Of UltraTab)

        Private m_Owner As UltraTabControl

        Friend Sub New(ByVal owner As UltraTabControl)
            m_Owner = owner
        End Sub

        ''' <summary>
        ''' The first tab is selected once all are in, so the wizard opens on it.
        ''' </summary>
        Public Sub AddRange(ByVal tabs() As UltraTab)
            For Each tab As UltraTab In tabs
                tab.m_TabControl = m_Owner
                Add(tab)
            Next
            If m_Owner.SelectedTab Is Nothing AndAlso Count > 0 Then m_Owner.SelectedTab = Item(0)
        End Sub
    End Class

    Public Class UltraTabControl
        Inherits Control
        Implements ISupportInitialize

        Private m_SelectedTab As UltraTab

        Public Event SelectedTabChanged(ByVal sender As Object, ByVal e As SelectedTabChangedEventArgs)

        Public Sub New()
            Tabs = New TabCollection(Me)
        End Sub

        Public ReadOnly Property Tabs As TabCollection
        Public Property SharedControlsPage As UltraTabSharedControlsPage
        Public Property Style As UltraTabControlStyle
        Public Property ActiveTab As UltraTab

        ''' <summary>
        ''' Selecting a tab makes it the active one too, shows its page alone and raises
        ''' SelectedTabChanged.
        ''' </summary>
        Public Property SelectedTab As UltraTab
            Get
                Return m_SelectedTab
            End Get
            Set(ByVal value As UltraTab)
                If value Is m_SelectedTab Then Exit Property
                m_SelectedTab = value
                ActiveTab = value
                ShowSelectedPage()
                RaiseEvent SelectedTabChanged(Me, New SelectedTabChangedEventArgs)
            End Set
        End Property

        Public Sub PerformAction(ByVal action As UltraTabControlAction)
            Dim index As Integer = SelectedTab.Index + If(action = UltraTabControlAction.ActivateNextTab, 1, -1)
            If index >= 0 AndAlso index < Tabs.Count Then SelectedTab = Tabs(index)
        End Sub

        Protected Overrides Sub OnControlAdded(ByVal e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            ShowSelectedPage()
        End Sub

        Private Sub ShowSelectedPage()
            For Each page As Control In Controls
                If TypeOf page Is UltraTabPageControl Then
                    page.Visible = m_SelectedTab IsNot Nothing AndAlso page Is m_SelectedTab.TabPage
                End If
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
