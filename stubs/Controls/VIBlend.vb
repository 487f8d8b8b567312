' Stand-in for VIBlend.WinForms.Controls vNavPane / vNavPaneItem (accordion navigation pane of Form1).
Imports System.Collections.ObjectModel
Imports System.Drawing.Drawing2D

Namespace VIBlend.Utilities
    Public Enum VIBLEND_THEME
        STANDARD = 0
    End Enum
End Namespace

Namespace VIBlend.WinForms.Controls
    Public Class vNavPane
        Inherits Control
        Public ReadOnly Property Items As New vNavPaneItemCollection(Me)
        Public Property VIBlendTheme As VIBlend.Utilities.VIBLEND_THEME
        Private _offen As vNavPaneItem

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw, True)
            BackColor = Color.White
        End Sub

        Friend Property SelectedItem As vNavPaneItem
            Get
                Return _offen
            End Get
            Set(value As vNavPaneItem)
                _offen = value
                PerformLayout()
            End Set
        End Property

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            Dim sichtbar = Items.Where(Function(i) i.Gewollt).ToList()
            If sichtbar.Count = 0 Then Return
            If _offen Is Nothing OrElse Not sichtbar.Contains(_offen) Then
                _offen = If(sichtbar.FirstOrDefault(Function(i) i.Height > i.HeaderHeight + 1), sichtbar(0))
            End If
            Dim rest = Height - sichtbar.Where(Function(i) i IsNot _offen).Sum(Function(i) i.HeaderHeight)
            Dim y = 0
            For Each i In sichtbar
                Dim h = If(i Is _offen, Math.Max(i.HeaderHeight, rest), i.HeaderHeight)
                i.SetBounds(0, y, Width, h)
                y += h
            Next
        End Sub
    End Class

    Public Class vNavPaneItemCollection
        Inherits Collection(Of vNavPaneItem)
        Private ReadOnly _pane As vNavPane
        Friend Sub New(pane As vNavPane)
            _pane = pane
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As vNavPaneItem)
            MyBase.InsertItem(index, item)
            item.Pane = _pane
            If Not _pane.Controls.Contains(item) Then _pane.Controls.Add(item)
            _pane.PerformLayout()
        End Sub
    End Class

    Public Class vNavPaneItem
        Inherits Control
        Public ReadOnly Property ItemPanel As New Panel
        Private _kopf As Integer = 30, _kopftext As String = "", _tipp As New ToolTip
        Friend Pane As vNavPane
        Friend Gewollt As Boolean = True

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
            Controls.Add(ItemPanel)
        End Sub

        Public Property HeaderHeight As Integer
            Get
                Return _kopf
            End Get
            Set(value As Integer)
                _kopf = value
                PerformLayout()
                Pane?.PerformLayout()
            End Set
        End Property

        Public Property HeaderText As String
            Get
                Return _kopftext
            End Get
            Set(value As String)
                _kopftext = value
                Invalidate()
            End Set
        End Property

        Public Property TooltipText As String
            Get
                Return _tipp.GetToolTip(Me)
            End Get
            Set(value As String)
                _tipp.SetToolTip(Me, value)
            End Set
        End Property

        Protected Overrides Sub SetVisibleCore(value As Boolean)
            Gewollt = value
            MyBase.SetVisibleCore(value)
            Pane?.PerformLayout()
        End Sub

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            ItemPanel.SetBounds(1, _kopf, Math.Max(0, Width - 2), Math.Max(0, Height - _kopf - 1))
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim r As New Rectangle(0, 0, Width, _kopf)
            If r.Width < 1 OrElse r.Height < 1 Then Return
            Dim offen = Pane IsNot Nothing AndAlso Pane.SelectedItem Is Me
            Using b As New LinearGradientBrush(r, If(offen, Color.FromArgb(255, 226, 160), Color.FromArgb(250, 250, 252)), If(offen, Color.FromArgb(255, 196, 90), Color.FromArgb(208, 216, 230)), LinearGradientMode.Vertical)
                e.Graphics.FillRectangle(b, r)
            End Using
            e.Graphics.DrawRectangle(Pens.SteelBlue, 0, 0, Width - 1, Height - 1)
            Using f As New Font(Font, FontStyle.Bold)
                TextRenderer.DrawText(e.Graphics, _kopftext, f, New Rectangle(8, 0, Width - 10, _kopf), Color.FromArgb(21, 66, 139), TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
            End Using
        End Sub

        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            If e.Y < _kopf AndAlso Pane IsNot Nothing Then
                Pane.SelectedItem = Me
                For Each i In Pane.Items
                    i.Invalidate()
                Next
            End If
        End Sub
    End Class
End Namespace
