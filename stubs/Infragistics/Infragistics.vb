' Stand-in for the Infragistics UltraWinScrollBar/UltraWinProgressBar controls, which no registry
' serves. Written from the callers in src/Guitar_Drum_Trainer_2*.vb: only the members they use.
' UltraScrollBar wraps a WinForms HScrollBar or VScrollBar (chosen by its shape), UltraProgressBar
' draws itself and, unlike WinForms' ProgressBar, allows a negative Minimum.

Namespace Infragistics.Win.UltraWinScrollBar

    ''' <summary>Look of a scroll bar; only the flag the designer sets.</summary>
    Public Class ScrollBarLook
        Public Property MinMaxButtonsVisible As Boolean
    End Class

    ''' <summary>The designer's view of an UltraScrollBar: each property is the bar's own.</summary>
    Public Class ScrollBarInfo
        Private ReadOnly bar As UltraScrollBar
        Friend Sub New(owner As UltraScrollBar)
            bar = owner
        End Sub
        Public Property AutoDisable As Boolean
            Get
                Return bar.AutoDisable
            End Get
            Set(v As Boolean)
                bar.AutoDisable = v
            End Set
        End Property
        Public Property Enabled As Boolean
            Get
                Return bar.Enabled
            End Get
            Set(v As Boolean)
                bar.Enabled = v
            End Set
        End Property
        Public Property ScrollBarLook As ScrollBarLook = New ScrollBarLook
        Public Property Value As Integer
            Get
                Return bar.Value
            End Get
            Set(v As Integer)
                bar.Value = v
            End Set
        End Property
        Public Property LargeChange As Integer
            Get
                Return bar.LargeChange
            End Get
            Set(v As Integer)
                bar.LargeChange = v
            End Set
        End Property
        Public Property Maximum As Integer
            Get
                Return bar.Maximum
            End Get
            Set(v As Integer)
                bar.Maximum = v
            End Set
        End Property
        Public Property Minimum As Integer
            Get
                Return bar.Minimum
            End Get
            Set(v As Integer)
                bar.Minimum = v
            End Set
        End Property
    End Class

    ''' <summary>A scroll bar a person can drag, click and page; horizontal when wider than tall.</summary>
    Public Class UltraScrollBar
        Inherits Control

        Private WithEvents inner As ScrollBar
        Private ReadOnly info As ScrollBarInfo
        Private _min As Integer = 0, _max As Integer = 100, _value As Integer = 0
        Private _large As Integer = 10, _small As Integer = 1, _autoDisable As Boolean
        Private syncing As Boolean

        ''' <summary>Raised when the user moves the bar; Value is already the new value.</summary>
        Public Event Scroll As ScrollEventHandler
        ''' <summary>Raised whenever Value changes, by the user or by code.</summary>
        Public Event ValueChanged As EventHandler

        Public Sub New()
            info = New ScrollBarInfo(Me)
            SetStyle(ControlStyles.Selectable, False)
            MakeInner(False)
        End Sub

        Protected Overrides ReadOnly Property DefaultSize As Size
            Get
                Return New Size(200, 17)
            End Get
        End Property

        Public ReadOnly Property ScrollBarInfo As ScrollBarInfo
            Get
                Return info
            End Get
        End Property

        ''' <summary>The size the bar has when not auto-sized; setting it sizes the bar.</summary>
        Public Property NonAutoSize As Size
            Get
                Return Size
            End Get
            Set(v As Size)
                Size = v
            End Set
        End Property

        ''' <summary>When True the bar is greyed out while there is no range to scroll.</summary>
        Public Property AutoDisable As Boolean
            Get
                Return _autoDisable
            End Get
            Set(v As Boolean)
                _autoDisable = v
                Sync()
            End Set
        End Property

        Public Property Minimum As Integer
            Get
                Return _min
            End Get
            Set(v As Integer)
                _min = v
                If _max < v Then _max = v
                ClampValue()
            End Set
        End Property

        Public Property Maximum As Integer
            Get
                Return _max
            End Get
            Set(v As Integer)
                _max = v
                If _min > v Then _min = v
                ClampValue()
            End Set
        End Property

        ''' <summary>A page step; like WinForms it never exceeds the range (Maximum - Minimum + 1).</summary>
        Public Property LargeChange As Integer
            Get
                Return Math.Min(_large, _max - _min + 1)
            End Get
            Set(v As Integer)
                If v < 0 Then Throw New ArgumentOutOfRangeException("LargeChange", v, "LargeChange cannot be negative.")
                _large = v
                Sync()
            End Set
        End Property

        Public Property SmallChange As Integer
            Get
                Return Math.Min(_small, LargeChange)
            End Get
            Set(v As Integer)
                If v < 0 Then Throw New ArgumentOutOfRangeException("SmallChange", v, "SmallChange cannot be negative.")
                _small = v
                Sync()
            End Set
        End Property

        ''' <summary>The highest value dragging reaches: Maximum - LargeChange + 1, as with a Windows scroll bar.</summary>
        Public ReadOnly Property MaximumDragValue As Integer
            Get
                Return Math.Max(_min, _max - Math.Max(LargeChange - 1, 0))
            End Get
        End Property

        Public Property Value As Integer
            Get
                Return _value
            End Get
            Set(v As Integer)
                If v < _min OrElse v > _max Then
                    Throw New ArgumentOutOfRangeException("Value", v, String.Format("Value must be between Minimum ({0}) and Maximum ({1}).", _min, _max))
                End If
                SetValue(v)
            End Set
        End Property

        Protected Overridable Sub OnScroll(e As ScrollEventArgs)
            RaiseEvent Scroll(Me, e)
        End Sub

        Protected Overridable Sub OnValueChanged(e As EventArgs)
            RaiseEvent ValueChanged(Me, e)
        End Sub

        Private Sub SetValue(v As Integer)
            Dim changed As Boolean = (v <> _value)
            _value = v
            Sync()
            If changed Then OnValueChanged(EventArgs.Empty)
        End Sub

        Private Sub ClampValue()
            SetValue(Math.Min(Math.Max(_value, _min), _max))
        End Sub

        ' Copies the values into the inner WinForms bar, which then shows them.
        Private Sub Sync()
            If inner Is Nothing Then Return
            syncing = True
            Try
                If _min > inner.Maximum Then
                    inner.Maximum = _max : inner.Minimum = _min
                Else
                    inner.Minimum = _min : inner.Maximum = _max
                End If
                inner.LargeChange = LargeChange
                inner.SmallChange = SmallChange
                inner.Value = _value
                inner.Enabled = Enabled AndAlso Not (_autoDisable AndAlso _max <= _min)
            Finally
                syncing = False
            End Try
        End Sub

        ' Puts in an HScrollBar or a VScrollBar filling the control, keeping the values.
        Private Sub MakeInner(vertical As Boolean)
            Dim old As ScrollBar = inner
            Dim bar As ScrollBar
            If vertical Then bar = New VScrollBar() Else bar = New HScrollBar()
            bar.Dock = DockStyle.Fill
            inner = bar
            Sync()
            Controls.Add(bar)
            If old IsNot Nothing Then
                Controls.Remove(old)
                old.Dispose()
            End If
        End Sub

        Protected Overrides Sub OnEnabledChanged(e As EventArgs)
            MyBase.OnEnabledChanged(e)
            Sync()
        End Sub

        Protected Overrides Sub OnSizeChanged(e As EventArgs)
            MyBase.OnSizeChanged(e)
            Dim vertical As Boolean = Height > Width
            If vertical <> (TypeOf inner Is VScrollBar) Then MakeInner(vertical)
        End Sub

        ' The user moved the inner bar: take its new value, raise Scroll, then ValueChanged.
        Private Sub inner_Scroll(sender As Object, e As ScrollEventArgs) Handles inner.Scroll
            If syncing OrElse e.Type = ScrollEventType.EndScroll Then Return
            Dim oldValue As Integer = _value
            Dim newValue As Integer = Math.Min(Math.Max(e.NewValue, _min), _max)
            ' Mono's thumb can stop one short of MaximumDragValue by rounding; the pointer past the track end means the end.
            If (e.Type = ScrollEventType.ThumbTrack OrElse e.Type = ScrollEventType.ThumbPosition) AndAlso newValue = MaximumDragValue - 1 Then
                Dim p As Point = inner.PointToClient(Control.MousePosition)
                If If(TypeOf inner Is VScrollBar, p.Y >= inner.Height - SystemInformation.VerticalScrollBarArrowHeight,
                      p.X >= inner.Width - SystemInformation.HorizontalScrollBarArrowWidth) Then newValue = MaximumDragValue
            End If
            _value = newValue
            Dim orientation As ScrollOrientation = If(TypeOf inner Is VScrollBar, ScrollOrientation.VerticalScroll, ScrollOrientation.HorizontalScroll)
            OnScroll(New ScrollEventArgs(e.Type, oldValue, newValue, orientation))
            If _value = newValue AndAlso newValue <> oldValue Then OnValueChanged(EventArgs.Empty)
            ' The inner bar sets its Value to e.NewValue after this; keep it at ours (handlers may change it).
            e.NewValue = _value
        End Sub
    End Class

End Namespace

Namespace Infragistics.Win.UltraWinProgressBar

    ''' <summary>A progress bar that fills up to Value and shows its Text centred; Minimum may be negative.</summary>
    Public Class UltraProgressBar
        Inherits Control

        Private _min As Integer = 0, _max As Integer = 100, _value As Integer = 0

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            SetStyle(ControlStyles.Selectable, False)
        End Sub

        Protected Overrides ReadOnly Property DefaultSize As Size
            Get
                Return New Size(100, 20)
            End Get
        End Property

        Public Property Minimum As Integer
            Get
                Return _min
            End Get
            Set(v As Integer)
                _min = v
                If _max < v Then _max = v
                _value = Math.Min(Math.Max(_value, _min), _max)
                Invalidate()
            End Set
        End Property

        Public Property Maximum As Integer
            Get
                Return _max
            End Get
            Set(v As Integer)
                _max = v
                If _min > v Then _min = v
                _value = Math.Min(Math.Max(_value, _min), _max)
                Invalidate()
            End Set
        End Property

        ''' <summary>Throws when outside Minimum..Maximum.</summary>
        Public Property Value As Integer
            Get
                Return _value
            End Get
            Set(v As Integer)
                If v < _min OrElse v > _max Then
                    Throw New ArgumentOutOfRangeException("Value", v, String.Format("Value must be between Minimum ({0}) and Maximum ({1}).", _min, _max))
                End If
                If v <> _value Then
                    _value = v
                    Invalidate()
                End If
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnEnabledChanged(e As EventArgs)
            MyBase.OnEnabledChanged(e)
            Invalidate()
        End Sub

        ' Draws the border, the part up to Value, and Text centred: light on the filled part, dark elsewhere.
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            Dim r As New Rectangle(0, 0, Width - 1, Height - 1)
            g.Clear(BackColor)
            Dim inside As New Rectangle(1, 1, Math.Max(Width - 2, 0), Math.Max(Height - 2, 0))
            Dim range As Long = CLng(_max) - _min
            Dim fillWidth As Integer = If(range > 0, CInt(inside.Width * (CLng(_value) - _min) \ range), 0)
            Dim fill As New Rectangle(inside.X, inside.Y, fillWidth, inside.Height)
            Dim fillColor As Color = If(Enabled, SystemColors.Highlight, SystemColors.ControlDark)
            Using b As New SolidBrush(fillColor)
                g.FillRectangle(b, fill)
            End Using
            g.DrawRectangle(SystemPens.ControlDark, r)
            If Not String.IsNullOrEmpty(Text) Then
                Using sf As New StringFormat()
                    sf.Alignment = StringAlignment.Center
                    sf.LineAlignment = StringAlignment.Center
                    Dim textColor As Color = If(Enabled, ForeColor, SystemColors.GrayText)
                    Using dark As New SolidBrush(textColor), light As New SolidBrush(SystemColors.HighlightText)
                        Dim state = g.Save()
                        g.SetClip(fill, Drawing2D.CombineMode.Exclude)
                        g.DrawString(Text, Font, dark, inside, sf)
                        g.Restore(state)
                        g.SetClip(fill)
                        g.DrawString(Text, Font, light, inside, sf)
                        g.ResetClip()
                    End Using
                End Using
            End If
            MyBase.OnPaint(e)
        End Sub
    End Class

End Namespace
