''' <summary>
''' Lets the user edit application settings in a dialog. On load, values from My.Settings are copied
''' into the controls, and the buttons' BackColor and Font hold the pending choices. Clicking one of
''' those buttons opens the color or font dialog to change its value. OK writes everything back to
''' My.Settings, and Cancel closes without writing.
''' </summary>
Public Class frmOptions

   ''' <summary>
   ''' Only "Customize" does anything when set: it selects the tab at index 1, and any other value
   ''' is ignored.
   ''' </summary>
   Public Property SelectedTab() As String
      Get
         Return Me.tabTabControl.SelectedTab.Text
      End Get
      Set(ByVal value As String)
         If value = "Customize" Then
            Me.tabTabControl.SelectedIndex = 1
         End If
      End Set
   End Property


   Private Sub Options_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

      Me.objOpacity.Value = My.Settings.Opacity
      Me.objZoom.Value = My.Settings.ZoomLevel
      Me.btnPrimary.BackColor = My.Settings.ColorPrimary
      Me.btnSecondary.BackColor = My.Settings.ColorSecondary
      Me.btnTertiary.BackColor = My.Settings.ColorTertiary
      Me.btnFont.Font = My.Settings.Font
   End Sub

   ''' <summary>
   ''' Copies each control value back into My.Settings, the reverse of the mapping done on load.
   ''' </summary>
   Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
      My.Settings.Opacity = Me.objOpacity.Value()
      My.Settings.ZoomLevel = Me.objZoom.Value()
      My.Settings.ColorPrimary = Me.btnPrimary.BackColor
      My.Settings.ColorSecondary = Me.btnSecondary.BackColor
      My.Settings.ColorTertiary = Me.btnTertiary.BackColor
      My.Settings.Font = Me.btnFont.Font
      Me.DialogResult = Windows.Forms.DialogResult.OK
      Me.Close()
   End Sub

   ''' <summary>
   ''' Nothing is written, so My.Settings keeps its earlier values.
   ''' </summary>
   Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
      Me.DialogResult = Windows.Forms.DialogResult.Cancel
      Me.Close()
   End Sub

   ''' <summary>
   ''' One handler serves all three color buttons, and sender is late-bound so its BackColor is used
   ''' directly. The dialog starts at the button's current color, and the result of ShowDialog is
   ''' not checked.
   ''' </summary>
   Private Sub ChooseColor(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrimary.Click, btnSecondary.Click, btnTertiary.Click
      Me.ColorDialog.Color = sender.BackColor()
      Me.ColorDialog.ShowDialog()
      sender.BackColor = Me.ColorDialog.Color
   End Sub

   Private Sub btnFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFont.Click
      Me.FontDialog.Font = sender.Font
      Me.FontDialog.ShowDialog()
      sender.Font = Me.FontDialog.Font
   End Sub

End Class
