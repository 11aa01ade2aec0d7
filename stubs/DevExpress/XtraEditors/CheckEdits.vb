' Stand-in for the DevExpress WinForms library (not the vendor's code): check, radio, picture and progress editors.
Imports System.IO
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    ''' <summary>Check box editor; EditValue is Properties.ValueChecked or ValueUnchecked.</summary>
    Public Class CheckEdit
        Inherits BaseEdit

        Public Event CheckedChanged As EventHandler
        Public Event CheckStateChanged As EventHandler

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemCheckEdit
        End Function

        Protected Overrides Function CreateEditorControl() As Control
            Dim c As New CheckBox
            AddHandler c.CheckedChanged, Sub(s, e)
                                             OnEditorValueChanged(If(c.Checked, Properties.ValueChecked, Properties.ValueUnchecked))
                                             RaiseEvent CheckedChanged(Me, e)
                                             Properties.RaiseCheckedChanged(Me, e)
                                         End Sub
            AddHandler c.CheckStateChanged, Sub(s, e) RaiseEvent CheckStateChanged(Me, e)
            Return c
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemCheckEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemCheckEdit)
            End Get
        End Property

        Private ReadOnly Property Box As CheckBox
            Get
                Return DirectCast(EditorControl, CheckBox)
            End Get
        End Property

        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            Box.Text = Properties.Caption
            Box.AutoCheck = Not Properties.ReadOnly
            ' Near or Default leaves CheckAlign as it was, so a box once set to Far or Center
            ' keeps that place. In DevExpress the glyph follows the current GlyphAlignment.
            If Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far Then Box.CheckAlign = ContentAlignment.MiddleRight
            If Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center Then Box.CheckAlign = ContentAlignment.MiddleCenter
        End Sub

        Protected Overrides Sub ShowValue(value As Object)
            Box.Checked = Object.Equals(value, Properties.ValueChecked) OrElse
                (value IsNot Nothing AndAlso Properties.ValueChecked IsNot Nothing AndAlso Not IsDBNull(value) AndAlso value.ToString() = Properties.ValueChecked.ToString())
        End Sub

        Public Overrides Property EditValue As Object
            Get
                ' The value is read back from the box, so it is always ValueChecked or
                ' ValueUnchecked. It is never the ValueGrayed that DevExpress gives for a grayed
                ' check edit.
                Return If(Box.Checked, Properties.ValueChecked, Properties.ValueUnchecked)
            End Get
            Set(value As Object)
                MyBase.EditValue = value
            End Set
        End Property

        Public Property Checked As Boolean
            Get
                Return Box.Checked
            End Get
            Set(value As Boolean)
                EditValue = If(value, Properties.ValueChecked, Properties.ValueUnchecked)
            End Set
        End Property

        Public Property CheckState As CheckState
            Get
                Return Box.CheckState
            End Get
            Set(value As CheckState)
                ' Every state but Checked clears the box here, Indeterminate included. DevExpress
                ' shows Indeterminate as a grayed box when Properties.AllowGrayed is on.
                Checked = value = CheckState.Checked
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return Properties.Caption
            End Get
            Set(value As String)
                Properties.Caption = value
            End Set
        End Property
    End Class

    ''' <summary>A group of radio buttons, one for each of Properties.Items; EditValue is the chosen item's Value.</summary>
    Public Class RadioGroup
        Inherits BaseEdit
        Private ReadOnly _radios As New List(Of RadioButton)
        Private _selectedIndex As Integer = -1

        Public Event SelectedIndexChanged As EventHandler

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemRadioGroup
        End Function

        Protected Overrides Function CreateEditorControl() As Control
            Return New Panel
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemRadioGroup
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemRadioGroup)
            End Get
        End Property

        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            Dim same = _radios.Count = Properties.Items.Count
            For i = 0 To _radios.Count - 1
                If Not same Then Exit For
                same = _radios(i).Tag Is Properties.Items(i)
            Next
            If Not same Then
                For Each r In _radios
                    EditorControl.Controls.Remove(r)
                    r.Dispose()
                Next
                _radios.Clear()
                For Each item In Properties.Items
                    Dim r As New RadioButton With {.Text = item.Description, .Tag = item, .Enabled = item.Enabled}
                    HookEvents(r)
                    AddHandler r.CheckedChanged, AddressOf OnRadioChanged
                    _radios.Add(r)
                    EditorControl.Controls.Add(r)
                Next
                LayoutRadios()
                ShowValue(EditValue)
            End If
            For Each r In _radios
                r.AutoCheck = Not Properties.ReadOnly
            Next
        End Sub

        Private Sub LayoutRadios()
            If _radios.Count = 0 Then Return
            Dim cols = If(Properties.Columns > 0, Properties.Columns, _radios.Count)
            Dim rows = CInt(Math.Ceiling(_radios.Count / cols))
            Dim w = Math.Max(1, EditorControl.ClientSize.Width \ cols)
            Dim h = Math.Max(1, EditorControl.ClientSize.Height \ rows)
            For i = 0 To _radios.Count - 1
                _radios(i).Bounds = New Rectangle((i Mod cols) * w + 2, (i \ cols) * h, w - 2, h)
            Next
        End Sub

        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            LayoutRadios()
        End Sub

        Private Sub OnRadioChanged(sender As Object, e As EventArgs)
            Dim r = DirectCast(sender, RadioButton)
            If Not r.Checked Then Return
            _selectedIndex = _radios.IndexOf(r)
            OnEditorValueChanged(DirectCast(r.Tag, RadioGroupItem).Value)
            RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub ShowValue(value As Object)
            Dim i = Properties.Items.GetItemIndexByValue(value)
            If i < 0 AndAlso value IsNot Nothing Then
                For j = 0 To Properties.Items.Count - 1
                    If Properties.Items(j).Value IsNot Nothing AndAlso Properties.Items(j).Value.ToString() = value.ToString() Then i = j
                Next
            End If
            If i >= 0 AndAlso i < _radios.Count Then
                _radios(i).Checked = True
            Else
                For Each r In _radios
                    r.Checked = False
                Next
                If _selectedIndex <> -1 Then
                    _selectedIndex = -1
                    RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
                End If
            End If
        End Sub

        Public Property SelectedIndex As Integer
            Get
                Return _selectedIndex
            End Get
            Set(value As Integer)
                EditValue = If(value >= 0 AndAlso value < Properties.Items.Count, Properties.Items(value).Value, Nothing)
            End Set
        End Property
    End Class

    ''' <summary>Shows an image; EditValue is an Image or the bytes of one.</summary>
    Public Class PictureEdit
        Inherits BaseEdit

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemPictureEdit
        End Function

        Protected Overrides Function CreateEditorControl() As Control
            Return New PictureBox With {.SizeMode = PictureBoxSizeMode.Normal}
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemPictureEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemPictureEdit)
            End Get
        End Property

        Private ReadOnly Property Box As PictureBox
            Get
                Return DirectCast(EditorControl, PictureBox)
            End Get
        End Property

        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            Select Case Properties.SizeMode
                ' StretchHorizontal and StretchVertical stretch both ways here. In DevExpress they
                ' stretch along one axis only.
                Case PictureSizeMode.Stretch, PictureSizeMode.StretchHorizontal, PictureSizeMode.StretchVertical : Box.SizeMode = PictureBoxSizeMode.StretchImage
                ' Squeeze zooms every image here, small ones too. DevExpress shows an image that
                ' fits at its own size and shrinks only one that is too large.
                Case PictureSizeMode.Zoom, PictureSizeMode.Squeeze : Box.SizeMode = PictureBoxSizeMode.Zoom
                Case Else : Box.SizeMode = PictureBoxSizeMode.Normal
            End Select
        End Sub

        Protected Overrides Sub ShowValue(value As Object)
            If TypeOf value Is Image Then
                Box.Image = DirectCast(value, Image)
            ElseIf TypeOf value Is Byte() AndAlso DirectCast(value, Byte()).Length > 0 Then
                Try
                    Box.Image = Image.FromStream(New MemoryStream(DirectCast(value, Byte())))
                Catch ex As ArgumentException
                    Box.Image = Nothing
                End Try
            Else
                Box.Image = Nothing
            End If
        End Sub

        ''' <summary>Loads the image at a path or web address in the background.</summary>
        Public Sub LoadAsync(url As String)
            AddHandler Box.LoadCompleted, AddressOf OnLoadCompleted
            Box.LoadAsync(url)
        End Sub

        Private Sub OnLoadCompleted(sender As Object, e As AsyncCompletedEventArgs)
            RemoveHandler Box.LoadCompleted, AddressOf OnLoadCompleted
            If e.Error Is Nothing Then SetEditValue(Box.Image, False)
        End Sub

        Public Property Image As Image
            Get
                Return Box.Image
            End Get
            Set(value As Image)
                EditValue = value
            End Set
        End Property
    End Class

    Public Class BaseProgressBarControl
        Inherits BaseEdit

        Protected Overrides Function CreateEditorControl() As Control
            Return New ProgressBar
        End Function

        Protected ReadOnly Property Bar As ProgressBar
            Get
                Return DirectCast(EditorControl, ProgressBar)
            End Get
        End Property
    End Class

    ''' <summary>Progress bar; Position and EditValue are the bar's value.</summary>
    Public Class ProgressBarControl
        Inherits BaseProgressBarControl

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemProgressBar
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemProgressBar
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemProgressBar)
            End Get
        End Property

        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            Bar.Minimum = Properties.Minimum
            Bar.Maximum = Math.Max(Properties.Minimum, Properties.Maximum)
            ShowValue(EditValue)
        End Sub

        Protected Overrides Sub ShowValue(value As Object)
            Dim v As Integer
            If value IsNot Nothing AndAlso Integer.TryParse(value.ToString(), v) Then Bar.Value = Math.Max(Bar.Minimum, Math.Min(Bar.Maximum, v))
        End Sub

        Public Property Position As Integer
            Get
                Return Bar.Value
            End Get
            Set(value As Integer)
                EditValue = value
            End Set
        End Property
    End Class

    ''' <summary>Progress bar that runs without end until Properties.Stopped is set.</summary>
    Public Class MarqueeProgressBarControl
        Inherits BaseProgressBarControl

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemMarqueeProgressBar
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemMarqueeProgressBar
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemMarqueeProgressBar)
            End Get
        End Property

        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            Bar.Style = If(Properties.Stopped, ProgressBarStyle.Blocks, ProgressBarStyle.Marquee)
            Bar.MarqueeAnimationSpeed = Math.Max(1, Properties.MarqueeAnimationSpeed)
        End Sub

        Protected Overrides Sub ShowValue(value As Object)
            If Not TypeOf value Is String Then Return
            ' A WinForms ProgressBar does not paint its Text, so the string is kept but never
            ' shown. DevExpress can show it as the bar's title.
            Bar.Text = CStr(value)
        End Sub
    End Class

End Namespace
