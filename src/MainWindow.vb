' Keeps a list of executable paths and a save interval in the current user's registry, loading
' them when the form opens and writing them back when it closes. While the form is hidden in the
' tray, a timer sends Ctrl+S to the foreground window. In include mode it does so only when that
' window's executable path is in the list, and in exclude mode only when it is not. Clicking the
' tray icon restores the form and stops the timer, so saving happens only while hidden.
#Region " Librerias Importadas "
Imports Microsoft.Win32
Imports System.IO
#End Region

Partial Class MainWindow

#Region " Constantes "
	Private Const Key As String = "HKEY_CURRENT_USER\Software\AutoSaver"
#End Region

#Region " Eventos del Formulario "
	Public Sub Timer_Tick() Handles Timer.Tick
		If Me.rbExclude.Checked Then
			' List items are keyed by full path, so this lookup matches the exact path returned
			' for the active window.
			If Not lvApps.Items.ContainsKey(NativeMethods.GetActiveWindowFilePath()) Then
				SendKeys.Send("^s")
			End If
		ElseIf Me.rbInclude.Checked Then
			If lvApps.Items.ContainsKey(NativeMethods.GetActiveWindowFilePath()) Then
				SendKeys.Send("^s")
			End If
		End If
	End Sub

	Public Sub TrayIcon_Click() Handles TrayIcon.Click
		Me.Show() : Me.WindowState = FormWindowState.Normal
		Me.Size = New Size(389, 216)
		Me.Timer.Enabled = False : Me.TrayIcon.Visible = False
	End Sub

	Public Sub Main_FormClosing() Handles Me.FormClosing
		Dim asString As String = ""
		' Each path gets a leading "|", so the saved string starts with an empty field, which
		' Main_Load skips.
		For Each lvi As ListViewItem In Me.lvApps.Items : asString &= "|" & lvi.Name : Next
		' The interval is kept as "minutes:seconds" in the key's default value.
		Registry.SetValue(Key, "", Me.dtpInterval.Value.Minute & ":" & Me.dtpInterval.Value.Second)
		Registry.SetValue(Key, "Apps", asString)
		Registry.SetValue(Key, "Type", If(rbExclude.Checked, "Exclude", "Include"))
		If cbStartup.Checked Then
			Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Run", "AutoSaver", Application.ExecutablePath)
		Else
			Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run", True).DeleteValue("AutoSaver", False)
		End If
	End Sub

	Public Sub Main_Load() Handles Me.Load
		Me.Hide()
		NativeMethods.SetWindowTheme(Me.lvApps.Handle, "explorer", Nothing)
		' The first run stores "1:00" (one minute), so the split below yields the two parts read
		' for minutes and seconds.
		If Registry.GetValue(Key, "", "") = Nothing Then Registry.SetValue(Key, "", "1:00")
		Dim t() As String = Registry.GetValue(Key, "", "").ToString().Split(":")
		Me.dtpInterval.Value = New Date(2000, 1, 1, 0, t(0), t(1))
		For Each str As String In Registry.GetValue(Key, "Apps", "").ToString.Split("|")
			If str <> Nothing Then lvApps.Items.Add(str, Path.GetFileName(str), "")
		Next
		' Include mode is set only when the stored value is exactly "Include".
		Me.rbInclude.Checked = (Registry.GetValue(Key, "Type", "") = "Include")
		Me.cbStartup.Checked = (Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Run", "AutoSaver", "") = Application.ExecutablePath)
	End Sub

	Public Sub dtpInterval_ValueChanged() Handles dtpInterval.ValueChanged
		Dim time As Double = New TimeSpan(0, dtpInterval.Value.Minute, dtpInterval.Value.Second).TotalMilliseconds
		' A 0:00 interval falls back to 15000 ms; otherwise, for example, 1:30 gives 90000 ms.
		Timer.Interval = If(time = 0, 15000, time)
	End Sub

	Public Sub lvApps_SelectedIndexChanged() Handles lvApps.SelectedIndexChanged
		bRemove.Enabled = (lvApps.SelectedItems.Count = 1)
	End Sub

	Public Sub clHide_Click() Handles clHide.Click 'ocultar mi programa de manera elegante
		Me.Hide() : Me.Timer.Enabled = True : Me.TrayIcon.Visible = True
	End Sub

	Public Sub clExit_Click() Handles clExit.Click
		Me.Close()
	End Sub

	Public Sub bAdd_Click() Handles bAdd.Click
		With New OpenFileDialog() With {.Filter = "EXE Files|*.exe"}
			If .ShowDialog() = DialogResult.OK Then
				If Not lvApps.Items.ContainsKey(.FileName) Then lvApps.Items.Add(.FileName, Path.GetFileName(.FileName), "")
			End If
		End With
	End Sub

	Public Sub bRemove_Click() Handles bRemove.Click
		lvApps.Items.Remove(lvApps.SelectedItems(0))
		' The integer count acts as a condition: when items remain, the last one is selected so
		' bRemove stays enabled.
		If lvApps.Items.Count Then lvApps.Items(lvApps.Items.Count - 1).Selected = True
	End Sub

#End Region

#Region " Developer Links "
	Public Sub lllDev_LinkClicked() Handles lllDev.LinkClicked
		System.Diagnostics.Process.Start("http://www.developer.example/")
	End Sub
#End Region

End Class
