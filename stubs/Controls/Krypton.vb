' Stand-in for ComponentFactory.Krypton.Toolkit.KryptonSplitContainer (Form1's split of nav pane and content).
Imports System.ComponentModel

Namespace ComponentFactory.Krypton.Toolkit
    Public Enum PaletteBackStyle
        PanelClient
        HeaderForm
    End Enum
    Public Enum PaletteMode
        [Global]
        ProfessionalSystem
    End Enum
    Public Enum SeparatorStyle
        LowProfile
        HighProfile
    End Enum

    Public Class KryptonSplitterPanel
        Inherits Panel
        Implements ISupportInitialize
        Public Property PaletteMode As PaletteMode = PaletteMode.[Global]
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class KryptonSplitContainer
        Inherits Control
        Implements ISupportInitialize
        Public ReadOnly Property Panel1 As New KryptonSplitterPanel
        Public ReadOnly Property Panel2 As New KryptonSplitterPanel
        ''' <summary>
        ''' ContainerBackStyle, like PaletteMode on the panels, is stored but never read here,
        ''' unlike Krypton, which styles the control from it.
        ''' </summary>
        Public Property ContainerBackStyle As PaletteBackStyle
        Public Property SeparatorStyle As SeparatorStyle
        ''' <summary>
        ''' The splitter width is fixed and the split is always side by side here, whereas the
        ''' Krypton control lets callers set the splitter width and orientation.
        ''' </summary>
        Private Const SplitterWidth As Integer = 5
        Private _abstand As Integer = 100, _zieht As Boolean

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
            Controls.Add(Panel1)
            Controls.Add(Panel2)
        End Sub

        Public Property SplitterDistance As Integer
            Get
                Return _abstand
            End Get
            Set(value As Integer)
                _abstand = Math.Max(0, value)
                PerformLayout()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            PerformLayout()
        End Sub

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            Dim d = Math.Min(_abstand, Math.Max(0, Width - SplitterWidth))
            Panel1.SetBounds(0, 0, d, Height)
            Panel2.SetBounds(d + SplitterWidth, 0, Math.Max(0, Width - d - SplitterWidth), Height)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim r As New Rectangle(Panel1.Width, 0, SplitterWidth, Height)
            e.Graphics.FillRectangle(SystemBrushes.ControlDark, r)
            If SeparatorStyle = SeparatorStyle.HighProfile Then e.Graphics.DrawLine(SystemPens.ControlLightLight, r.X + 1, 0, r.X + 1, Height)
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            _zieht = e.Button = MouseButtons.Left
        End Sub
        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            Cursor = Cursors.VSplit
            If _zieht Then SplitterDistance = Math.Max(20, Math.Min(Width - 20, e.X))
        End Sub
        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            _zieht = False
        End Sub
        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            Cursor = Cursors.Default
        End Sub
    End Class
End Namespace
