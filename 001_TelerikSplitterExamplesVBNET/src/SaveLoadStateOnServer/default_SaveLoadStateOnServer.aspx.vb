Imports System
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.QuickStart
Imports Telerik.WebControls
Imports System.Collections

Namespace SaveLoadStateOnServer

Partial Public Class [DefaultVB]
    Inherits Telerik.QuickStart.XhtmlPage

    Private Sub Page_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        'Put user code to initialize the page here
    End Sub


    ''' <summary>
    ''' WithEvents lets the Handles clauses bind these buttons' Click events to the handlers below.
    ''' </summary>
    Protected WithEvents SaveState As Button
    Protected WithEvents LoadState As Button

#Region "PaneSettings"

    ' This is a custom class that represents the settings that will be applied on each pane.
    ' It acts as a standard collection of values, grouped and encapsulated into a single type.
    ' If you have more settings you care about, add to this class
    Public Class PaneSettings
        ''' <summary>
        ''' Captures the same nine properties that SetSettings writes back; a new setting has to be
        ''' added here, in SetSettings and in the constructor.
        ''' </summary>
        Public Shared Function GetSettings(ByVal pane As RadPane) As PaneSettings
            Return New PaneSettings(pane.Width, pane.Height, pane.MinWidth, pane.MinHeight, pane.MaxWidth, pane.MaxHeight, pane.InitiallyCollapsed, pane.Locked, pane.ContentUrl)
        End Function

        Public Sub SetSettings(ByVal pane As RadPane)
            pane.Width = Me.Width
            pane.Height = Me.Height
            pane.MinWidth = Me.MinWidth
            pane.MinHeight = Me.MinHeight
            pane.MaxWidth = Me.MaxWidth
            pane.MaxHeight = Me.MaxHeight
            pane.InitiallyCollapsed = Me.InitiallyCollapsed
            pane.Locked = Me.Locked
            pane.ContentUrl = Me.ContentUrl
        End Sub

#Region "Ctors and serialized properties"

        ''' <summary>
        ''' Both constructors are private, so instances are created only through GetSettings.
        ''' </summary>
        Private Sub New()
        End Sub

        ''' <summary>
        ''' The argument order must match the call in GetSettings: sizes, then min and max limits,
        ''' then collapsed, locked and content URL.
        ''' </summary>
        Private Sub New(ByVal paneWidth As Unit, ByVal paneHeight As Unit, ByVal paneMinWidth As Integer, ByVal paneMinHeight As Integer, ByVal paneMaxWidth As Integer, ByVal paneMaxHeight As Integer, ByVal paneInitiallyCollapsed As Boolean, ByVal paneLocked As Boolean, ByVal paneContentUrl As String)
            Me.Width = paneWidth
            Me.Height = paneHeight
            Me.MinWidth = paneMinWidth
            Me.MinHeight = paneMinHeight
            Me.MaxWidth = paneMaxWidth
            Me.MaxHeight = paneMaxHeight
            Me.InitiallyCollapsed = paneInitiallyCollapsed
            Me.Locked = paneLocked
            Me.ContentUrl = paneContentUrl
        End Sub

        Public Width As Unit
        Public Height As Unit
        Public MinWidth As Integer
        Public MinHeight As Integer
        Public MaxWidth As Integer
        Public MaxHeight As Integer
        Public InitiallyCollapsed As Boolean
        Public Locked As Boolean
        Public ContentUrl As String
#End Region
    End Class
#End Region

    ''' <summary>
    ''' Only RadPane items are stored; split bars are skipped. Keys are pane IDs, so two panes with
    ''' the same ID keep only the last one's settings.
    ''' </summary>
    Protected Sub SaveState_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SaveState.Click

        ' storing a hashtable of [pane.ID as string] - [PaneSettings custom class instances] pairs
        Dim savedValues As New Hashtable()

        Dim item As RadSplitterItem
        For Each item In RadSplitter1.Items
            If TypeOf item Is RadPane Then
                savedValues(item.ID) = PaneSettings.GetSettings(DirectCast(item, RadPane)) 'we are getting PaneSettings objects from each pane in the splitter and storing it
            End If
        Next item
        ' Replaces any earlier save for this session. Only the direct items of RadSplitter1 are
        ' covered, not panes inside nested splitters.
        Session("Settings") = savedValues 'storing it in Session object
    End Sub

    Protected Sub LoadState_Click(ByVal sender As Object, ByVal e As EventArgs) Handles LoadState.Click
        Dim savedValues As Hashtable = DirectCast(Session("Settings"), Hashtable)
        ' Nothing when no save has happened in this session, and then no pane is changed.
        If savedValues IsNot Nothing Then
            Dim item As RadSplitterItem
            For Each item In RadSplitter1.Items
                If TypeOf item Is RadPane Then
                    ' take the stored PaneSettings for the specific pane (we use the ID as identifier becauce it should be always the same and unique between pages)
                    Dim settings As PaneSettings = DirectCast(savedValues(item.ID), PaneSettings)
                    settings.SetSettings(DirectCast(item, RadPane)) 'apply the stored settings to the currently loaded panes, they may have changed on the client
                End If
            Next item
        End If
    End Sub

    ''' <summary>
    ''' InitializeComponent runs before the base OnInit, so its setup exists when Init is raised.
    ''' </summary>
    Protected Overrides Sub OnInit(ByVal e As EventArgs)
        InitializeComponent()
        MyBase.OnInit(e)
    End Sub

    Private Sub InitializeComponent()

    End Sub

End Class
End Namespace
