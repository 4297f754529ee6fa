' Sets the form's starting view and drives the hover look of its five menu buttons. On load it
' marks the horizontal-tank menu button as hovered, shows the horizontal-tank panel, and selects
' the first entry in each unit combo box and in both conversion list boxes. One shared MouseEnter
' handler and one shared MouseLeave handler serve all five menu buttons. Each casts the sender to
' Button and passes it to ChangeButtonState with Hover or Blur, so every button's state follows
' the pointer.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        'Set menu to highlighted state and show first entry
        ChangeButtonState(btnHorizTank, ButtonStates.Hover)
        ' The horizontal-tank panel is the starting view, and it matches the menu button
        ' highlighted just above.
        ShowPanel(pnlHorizTank)

        'Choose initial combobox/listbox items (first item by default)
        comboHorizMeasurement.SelectedIndex = 0
        comboVertMeasurement.SelectedIndex = 0
        comboRectMeasurement.SelectedIndex = 0
        ' Both conversion lists start on their first entry, so converting straight away goes from
        ' that unit to the same unit.
        lstConvertFrom.SelectedIndex = 0
        lstConvertTo.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' A single handler covers all five menu buttons because the sender identifies which one raised
    ''' the event. The CType cast relies on every source in the Handles list being a Button; any
    ''' other type would throw InvalidCastException here.
    ''' </summary>
    Private Sub btnHorizTank_MouseEnter(sender As System.Object, e As System.EventArgs) Handles btnHorizTank.MouseEnter, btnVertTank.MouseEnter, btnRectTank.MouseEnter, btnVolConvert.MouseEnter, btnAbout.MouseEnter
        'Change button state to Hover
        ChangeButtonState(CType(sender, Button), ButtonStates.Hover)
    End Sub

    ''' <summary>
    ''' This handler mirrors the MouseEnter handler above with Blur. Moving the pointer onto a
    ''' button and off again gives Hover and then Blur, whatever state the button had before.
    ''' </summary>
    Private Sub btnHorizTank_MouseLeave(sender As Object, e As System.EventArgs) Handles btnHorizTank.MouseLeave, btnVertTank.MouseLeave, btnRectTank.MouseLeave, btnVolConvert.MouseLeave, btnAbout.MouseLeave
        'Change button state to Blur
        ChangeButtonState(CType(sender, Button), ButtonStates.Blur)
    End Sub
End Class
