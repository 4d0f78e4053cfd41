' Stand-in for the buttons of ComponentFactory.Krypton.Toolkit (KryptonButton, KryptonCheckButton,
' KryptonCheckSet), which no registry here serves. A KryptonButton is a flat WinForms Button that
' shows the text, image, colours and fonts its palette states hold: normal, tracking (mouse over),
' pressed and disabled, each falling back to the normal and then the common state.
Imports System.Collections.ObjectModel

Namespace Global.ComponentFactory.Krypton.Toolkit

    ' Text and images of a button. Text is the button's Text.
    Public Class ButtonValues
        Private ReadOnly owner As Control

        Friend Sub New(ByVal owner As Control)
            Me.owner = owner
        End Sub

        Public Property Text As String
            Get
                Return owner.Text
            End Get
            Set(ByVal value As String)
                owner.Text = value
            End Set
        End Property

        ''' <summary>
        ''' ExtraText is kept but never shown in this stub, while Krypton draws it beside Text.
        ''' </summary>
        Public Property ExtraText As String = ""
        Public Property Image As Image
        Public ReadOnly Property ImageStates As New ButtonImageStates
    End Class

    Public Class ButtonImageStates
        Public Property ImageNormal As Image
        Public Property ImageTracking As Image
        Public Property ImageCheckedNormal As Image
        Public Property ImageCheckedPressed As Image
        Public Property ImageCheckedTracking As Image
    End Class

    ''' <summary>
    ''' Here this is a flat WinForms Button whose own colours, font and image are set from the
    ''' palette. In Krypton, KryptonButton is not a Button and paints itself through its palette
    ''' renderer.
    ''' </summary>
    Public Class KryptonButton
        Inherits Button

        Private tracking As Boolean
        Private pressed As Boolean

        ''' <summary>
        ''' ButtonStyle and PaletteMode are only stored here and change nothing drawn. In Krypton
        ''' they choose the button's look and the palette its colours come from.
        ''' </summary>
        Public Property ButtonStyle As ButtonStyle
        Public Property PaletteMode As PaletteMode
        Public ReadOnly Property StateCommon As New PaletteTriple
        Public ReadOnly Property StateNormal As New PaletteTriple
        Public ReadOnly Property StateTracking As New PaletteTriple
        Public ReadOnly Property StatePressed As New PaletteTriple
        Public ReadOnly Property StateDisabled As New PaletteTriple
        Public ReadOnly Property Values As ButtonValues

        Public Sub New()
            Values = New ButtonValues(Me)
            FlatStyle = FlatStyle.Flat
            TextImageRelation = TextImageRelation.ImageBeforeText
        End Sub

        ' The palette state that fits the button now.
        Protected Overridable Function CurrentState() As PaletteTriple
            If Not Enabled Then Return StateDisabled
            If pressed Then Return StatePressed
            If tracking Then Return StateTracking
            Return StateNormal
        End Function

        Protected Overridable Function CurrentImage() As Image
            Dim states As ButtonImageStates = Values.ImageStates
            If tracking AndAlso states.ImageTracking IsNot Nothing Then Return states.ImageTracking
            If states.ImageNormal IsNot Nothing Then Return states.ImageNormal
            Return Values.Image
        End Function

        ' Puts the palette's colours, font, border and image on the Button's own properties.
        Protected Sub ShowState()
            Dim st As PaletteTriple = CurrentState()
            ' Only Color1 of each back is used, so the button is one flat colour here. Krypton can
            ' blend Color1 into Color2 according to the back's ColorStyle.
            Dim back As Color = FirstColor(st.Back.Color1, StateNormal.Back.Color1, StateCommon.Back.Color1)
            If Not back.IsEmpty Then BackColor = back
            Dim fore As Color = FirstColor(st.Content.ShortText.Color1, StateNormal.Content.ShortText.Color1, StateCommon.Content.ShortText.Color1)
            If Not fore.IsEmpty Then ForeColor = fore
            Dim f As Font = If(st.Content.ShortText.Font, If(StateNormal.Content.ShortText.Font, StateCommon.Content.ShortText.Font))
            If f IsNot Nothing AndAlso Not f.Equals(Font) Then Font = f
            ' Border colour here comes only from the normal and common states, not from the
            ' current state as it does in Krypton.
            Dim border As Color = FirstColor(StateNormal.Border.Color1, StateCommon.Border.Color1)
            If Not border.IsEmpty Then FlatAppearance.BorderColor = border
            ' Any ImageH but Near centres the image here, while Krypton puts it at the far side
            ' for Far.
            Dim near As Boolean = (StateCommon.Content.Image.ImageH = PaletteRelativeAlign.Near)
            ImageAlign = If(near, ContentAlignment.MiddleLeft, ContentAlignment.MiddleCenter)
            Image = CurrentImage()
        End Sub

        Private Shared Function FirstColor(ByVal ParamArray colors() As Color) As Color
            For Each c As Color In colors
                If Not c.IsEmpty Then Return c
            Next
            Return Color.Empty
        End Function

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            ShowState()
        End Sub

        Protected Overrides Sub OnMouseEnter(ByVal e As EventArgs)
            tracking = True
            ShowState()
            MyBase.OnMouseEnter(e)
        End Sub

        Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
            tracking = False
            pressed = False
            ShowState()
            MyBase.OnMouseLeave(e)
        End Sub

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            pressed = (e.Button = MouseButtons.Left)
            ShowState()
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            pressed = False
            ShowState()
            MyBase.OnMouseUp(e)
        End Sub

        Protected Overrides Sub OnEnabledChanged(ByVal e As EventArgs)
            ShowState()
            MyBase.OnEnabledChanged(e)
        End Sub
    End Class

    ' A button that stays pressed in (checked) until clicked again, or, in a KryptonCheckSet,
    ' until another button of the set is clicked.
    Public Class KryptonCheckButton
        Inherits KryptonButton

        Private isChecked As Boolean
        Friend checkSet As KryptonCheckSet

        Public ReadOnly Property StateCheckedTracking As New PaletteTriple

        Public Property Checked As Boolean
            Get
                Return isChecked
            End Get
            Set(ByVal value As Boolean)
                If value = isChecked Then Return
                isChecked = value
                If IsHandleCreated Then ShowState()
                Invalidate()
            End Set
        End Property

        Protected Overrides Function CurrentState() As PaletteTriple
            Dim st As PaletteTriple = MyBase.CurrentState()
            If isChecked AndAlso st Is StateTracking Then Return StateCheckedTracking
            Return st
        End Function

        Protected Overrides Function CurrentImage() As Image
            Dim states As ButtonImageStates = Values.ImageStates
            If isChecked AndAlso states.ImageCheckedNormal IsNot Nothing Then Return states.ImageCheckedNormal
            Return MyBase.CurrentImage()
        End Function

        ' A checked button is shown darker than its back colour.
        Protected Overrides Sub OnPaint(ByVal pevent As PaintEventArgs)
            MyBase.OnPaint(pevent)
            If isChecked Then
                Using b As New SolidBrush(Color.FromArgb(60, Color.Black))
                    pevent.Graphics.FillRectangle(b, ClientRectangle)
                End Using
            End If
        End Sub

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            If checkSet Is Nothing Then Checked = Not Checked Else checkSet.CheckedIndex = checkSet.CheckButtons.IndexOf(Me)
            MyBase.OnClick(e)
        End Sub
    End Class

    ' Groups check buttons so that exactly one of them is checked.
    Public Class KryptonCheckSet
        Inherits System.ComponentModel.Component

        Public ReadOnly Property CheckButtons As New CheckButtonCollection(Me)

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        ' Index in CheckButtons of the checked button, -1 when the set has none. Setting an index
        ' that names no button of the set changes nothing.
        Public Property CheckedIndex As Integer
            Get
                For i As Integer = 0 To CheckButtons.Count - 1
                    If CheckButtons(i).Checked Then Return i
                Next
                Return -1
            End Get
            Set(ByVal value As Integer)
                If value < 0 OrElse value >= CheckButtons.Count Then Return
                For i As Integer = 0 To CheckButtons.Count - 1
                    CheckButtons(i).Checked = (i = value)
                Next
            End Set
        End Property

        Public Class CheckButtonCollection
            Inherits Collection(Of KryptonCheckButton)

            Private ReadOnly owner As KryptonCheckSet

            Friend Sub New(ByVal owner As KryptonCheckSet)
                Me.owner = owner
            End Sub

            Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As KryptonCheckButton)
                MyBase.InsertItem(index, item)
                item.checkSet = owner
                If item.Checked OrElse Count = 1 Then owner.CheckedIndex = index
            End Sub

            Protected Overrides Sub RemoveItem(ByVal index As Integer)
                Me(index).checkSet = Nothing
                MyBase.RemoveItem(index)
            End Sub
        End Class
    End Class

End Namespace
