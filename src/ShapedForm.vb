' Turns a form into a non-rectangular window that moves when its client area is dragged.
' Subclasses supply the outline by overriding SetInitialFormShape to set oFormPath, which the load
' handler turns into the Region; ResetShape restores whatever region preceded the first shaping.
' The three mouse handlers cooperate through bFormDragging and oPointClicked.
Imports System.Drawing.Drawing2D

Partial Public Class ShapedForm
    Inherits Form
    Public oFormPath As GraphicsPath
    Private oOriginalRegion As Region = Nothing
    Private bFormDragging As Boolean = False
    Private oPointClicked As Point

    ''' <summary>
    ''' MouseDown is attached here, while MouseUp and MouseMove use Handles.
    ''' </summary>
    Public Sub New()
        AddHandler Me.MouseDown, AddressOf ShapedForm_MouseDown
    End Sub

    Private Sub ShapedForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set form shape and assign shape path
        Me.SetInitialFormShape()
        If Not Me.oFormPath Is Nothing Then
            Me.AssignShapePath()
        End If
    End Sub

    Public Sub AssignShapePath()
        ' Save the original region for restoration
        If Me.oOriginalRegion Is Nothing Then
            Me.oOriginalRegion = Me.Region
        End If
        ' Load the new region
        Me.Region = New Region(Me.oFormPath)
        ' Repaint
        Me.Invalidate()
    End Sub

    Public Sub ResetShape()
        ' If AssignShapePath never ran, this sets Region to Nothing.
        Me.Region = Me.oOriginalRegion
        Me.Invalidate()
    End Sub

    Overridable Sub SetInitialFormShape()
        ' MUST BE OVERRIDDEN
    End Sub

    Private Sub ShapedForm_MouseDown(ByVal sender As Object, ByVal E As System.Windows.Forms.MouseEventArgs)
        ' Starts the drag that ShapedForm_MouseMove follows and ShapedForm_MouseUp ends.
        Me.bFormDragging = True
        Me.oPointClicked = New Point(E.X, E.Y)
    End Sub

    Private Sub ShapedForm_MouseUp(ByVal sender As Object, ByVal E As System.Windows.Forms.MouseEventArgs) _
       Handles MyBase.MouseUp
        Me.bFormDragging = False
    End Sub

    Private Sub ShapedForm_MouseMove(ByVal sender As Object, ByVal E As System.Windows.Forms.MouseEventArgs) _
       Handles MyBase.MouseMove
        ' Is dragging?
        If Me.bFormDragging Then
            Dim p As Point = Me.PointToScreen(New Point(E.X, E.Y))
            ' The press point is in client coordinates, so subtracting it plus caption and border
            ' height moves the window's outer corner; cursor at screen (120, 80) after pressing
            ' client (4, 6), with caption 23 and border 1, gives (116, 50).
            p.Offset(Me.oPointClicked.X * -1, _
                     (Me.oPointClicked.Y + SystemInformation.CaptionHeight + _
                      SystemInformation.BorderSize.Height) * -1)
            Me.Location = p
        End If
    End Sub

    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'ShapedForm
        '
        Me.ClientSize = New System.Drawing.Size(284, 262)
        Me.Name = "ShapedForm"
        Me.ResumeLayout(False)

    End Sub
End Class
