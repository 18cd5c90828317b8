' Plain stand-in for the GrapeCity ActiveReports Windows viewer control. It is not the vendor's
' control: it shows the document's pages as text in a read-only text box under a tool strip, and
' raises KeyDown for the keys pressed in it.

Namespace GrapeCity.ActiveReports.Viewer.Win

    ''' <summary>
    ''' Shows the assigned document as plain text in a read-only, non-wrapping box under the tool
    ''' strip, redrawn on each PagesChanged with page breaks as line breaks; ReportViewer.Zoom
    ''' rescales the font and keys pressed in the box are raised as this control's KeyDown.
    ''' </summary>
    Public Class Viewer
        Inherits System.Windows.Forms.Control

        Private WithEvents mDocument As Global.GrapeCity.ActiveReports.Document.SectionDocument
        Private WithEvents mText As New System.Windows.Forms.TextBox
        Private ReadOnly mReportViewer As ReportViewer
        Private ReadOnly mTableOfContents As New TableOfContents
        Private ReadOnly mToolbar As New Toolbar

        Public Sub New()
            mReportViewer = New ReportViewer(Me)
            mText.Multiline = True
            mText.ReadOnly = True
            mText.WordWrap = False
            mText.ScrollBars = System.Windows.Forms.ScrollBars.Both
            mText.BackColor = System.Drawing.Color.White
            mText.Dock = System.Windows.Forms.DockStyle.Fill
            mToolbar.ToolStrip.Dock = System.Windows.Forms.DockStyle.Top
            Controls.Add(mText)
            Controls.Add(mToolbar.ToolStrip)
            ApplyZoom()
        End Sub

        Public Property Document As Global.GrapeCity.ActiveReports.Document.SectionDocument
            Get
                Return mDocument
            End Get
            Set(value As Global.GrapeCity.ActiveReports.Document.SectionDocument)
                mDocument = value
                ShowPages()
            End Set
        End Property

        Public ReadOnly Property ReportViewer As ReportViewer
            Get
                Return mReportViewer
            End Get
        End Property

        Public ReadOnly Property TableOfContents As TableOfContents
            Get
                Return mTableOfContents
            End Get
        End Property

        Public ReadOnly Property Toolbar As Toolbar
            Get
                Return mToolbar
            End Get
        End Property

        ''' <summary>The text the viewer shows (read only: setting it changes nothing).</summary>
        Public Overrides Property Text As String
            Get
                Return mText.Text
            End Get
            Set(value As String)
            End Set
        End Property

        Private Sub mDocument_PagesChanged(sender As Object, e As EventArgs) Handles mDocument.PagesChanged
            ShowPages()
        End Sub

        Private Sub ShowPages()
            If mDocument Is Nothing Then
                mText.Text = ""
            Else
                mText.Text = mDocument.ToText().Replace(vbFormFeed, vbCrLf)
            End If
            mText.SelectionStart = 0
        End Sub

        Friend Sub ApplyZoom()
            Dim sngZoom As Single = mReportViewer.Zoom
            If sngZoom <= 0 Then sngZoom = 1
            mText.Font = New System.Drawing.Font("IPAGothic", 10.0! * sngZoom)
        End Sub

        Private Sub mText_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles mText.KeyDown
            OnKeyDown(e)
        End Sub

    End Class

    Public Class ReportViewer

        Private ReadOnly mViewer As Viewer
        Private msngZoom As Single = 1

        Friend Sub New(ByVal viewer As Viewer)
            mViewer = viewer
        End Sub

        ''' <summary>
        ''' These settings only keep their value; unlike the vendor viewer, setting them changes no
        ''' page or layout shown.
        ''' </summary>
        Public Property CurrentPage As Integer
        Public Property MultiplePageCols As Integer
        Public Property MultiplePageRows As Integer
        Public Property ViewType As Global.GrapeCity.Viewer.Common.Model.ViewType

        ''' <summary>Scale of the shown text (1 = 100%).</summary>
        Public Property Zoom As Single
            Get
                Return msngZoom
            End Get
            Set(value As Single)
                If value <> msngZoom Then
                    msngZoom = value
                    mViewer.ApplyZoom()
                End If
            End Set
        End Property

    End Class

    Public Class TableOfContents
        Public Property Text As String = ""
        Public Property Width As Integer
    End Class

    Public Class Toolbar
        Public ReadOnly Property ToolStrip As New System.Windows.Forms.ToolStrip
    End Class

End Namespace

Namespace GrapeCity.Viewer.Common.Model

    Public Enum ViewType
        SinglePage
    End Enum

End Namespace
