' Builds a Windows Forms window whose fields are WithEvents controls, grouped by a shared name
' stem and trailing index, each set holding ID and limit text boxes, Send and Close buttons, and a
' SwitchOpen/SwitchClose radio pair. The constructor first decides whether this instance becomes
' the shared default instance held in m_vb6FormDefInstance. It then creates the controls through
' InitializeComponent and shows PMACSstartup's default instance. Dispose releases the designer's
' component container before handing off to the base form.
Option Strict Off
Option Explicit On
Partial Friend Class PMACSintload
	Inherits System.Windows.Forms.Form
	
	Public Sub New()
		MyBase.New()
		' Only the first instance constructed can become the default; once m_vb6FormDefInstance is
		' set, later instances skip this block and leave it unchanged.
		If m_vb6FormDefInstance Is Nothing Then
			' When m_InitializingDefInstance is True, this instance is recorded as the default
			' without the entry-point check below.
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				' The empty Catch swallows any failure of the reflection lookup, for example
				' EntryPoint being Nothing when the executing assembly has no entry point, so
				' construction still completes and the default instance simply stays unset.
				Try 
					'For the start-up form, the first instance created is the default instance.
					If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
						m_vb6FormDefInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		' This runs after InitializeComponent, so this form's controls already exist when
		' PMACSstartup is shown, and it runs on every construction of this form, not only for the
		' default instance.
		PMACSstartup.DefInstance.Show
	End Sub
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' Managed components are released only on an explicit Dispose; on the finalizer path
		' Disposing is False and only the base cleanup runs.
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		' The base call always runs, whatever the value of Disposing, so the form's own resources
		' are released in both paths.
		MyBase.Dispose(Disposing)
	End Sub
	''' <summary>
	''' Because these fields are WithEvents, assigning a new control to one detaches any
	''' Handles-bound handlers from the old control and attaches them to the new one.
	''' </summary>
	Public WithEvents _LoadID48Int_2 As System.Windows.Forms.TextBox
	Public WithEvents _Int48ILimit_2 As System.Windows.Forms.TextBox
	Public WithEvents _IntLoad48Close_2 As System.Windows.Forms.Button
	Public WithEvents _IntLoad48Send_2 As System.Windows.Forms.Button
	Public WithEvents _IntLoad48SwitchClose_2 As System.Windows.Forms.RadioButton
	Public WithEvents _IntLoad48SwitchOpen_2 As System.Windows.Forms.RadioButton
	Public WithEvents _Label1_8 As System.Windows.Forms.Label
	Public WithEvents _I48_2 As System.Windows.Forms.Label
	Public WithEvents _IntLoad48ILimit_2 As System.Windows.Forms.Label
	Public WithEvents _IntLoad48Config_2 As System.Windows.Forms.GroupBox
	Public WithEvents _Load_48IntI_2 As System.Windows.Forms.TextBox
	Public WithEvents _LabelIntLoad48_2 As System.Windows.Forms.Label
	Public WithEvents _IntLoad48_2 As System.Windows.Forms.Panel
	Public WithEvents _LoadID5Int_0 As System.Windows.Forms.TextBox
	Public WithEvents _Int5ILimit_0 As System.Windows.Forms.TextBox
	Public WithEvents _IntLoad5Close_0 As System.Windows.Forms.Button
	Public WithEvents _IntLoad5Send_0 As System.Windows.Forms.Button
	Public WithEvents _IntLoad5SwitchClose_0 As System.Windows.Forms.RadioButton
	Public WithEvents _IntLoad5SwitchOpen_0 As System.Windows.Forms.RadioButton
	Public WithEvents _Label1_13 As System.Windows.Forms.Label
	Public WithEvents _I5_0 As System.Windows.Forms.Label
	Public WithEvents _IntLoad5ILimit_0 As System.Windows.Forms.Label
	Public WithEvents _IntLoad5Config_0 As System.Windows.Forms.GroupBox
	Public WithEvents _LabelIntLoad5_0 As System.Windows.Forms.Label
	Public WithEvents _IntLoad5_0 As System.Windows.Forms.Panel
	Public WithEvents _Load_5IntI_0 As System.Windows.Forms.TextBox
	Public WithEvents _Line6_1 As System.Windows.Forms.Label
	Public WithEvents _Line12_1 As System.Windows.Forms.Label
	Public WithEvents _Line19_1 As System.Windows.Forms.Label
	Public WithEvents _IntLoad48Switch_2 As System.Windows.Forms.Label
	Public WithEvents _Switch48_2 As System.Windows.Forms.Label
	Public WithEvents _Line17_2 As System.Windows.Forms.Label
	Public WithEvents _Line4_2 As System.Windows.Forms.Label
	Public WithEvents _IntLoad5Switch_0 As System.Windows.Forms.Label
	Public WithEvents _Switch5_0 As System.Windows.Forms.Label
	''' <summary>
	''' The 5 stem has two complete control sets, indices 0 and 1, declared with the same members in
	''' a different order.
	''' </summary>
	Public WithEvents _IntLoad5SwitchOpen_1 As System.Windows.Forms.RadioButton
	Public WithEvents _IntLoad5SwitchClose_1 As System.Windows.Forms.RadioButton
	Public WithEvents _IntLoad5Send_1 As System.Windows.Forms.Button
	Public WithEvents _IntLoad5Close_1 As System.Windows.Forms.Button
	Public WithEvents _Int5ILimit_1 As System.Windows.Forms.TextBox
	Public WithEvents _LoadID5Int_1 As System.Windows.Forms.TextBox
	Public WithEvents _IntLoad5ILimit_1 As System.Windows.Forms.Label
	Public WithEvents _I5_1 As System.Windows.Forms.Label
	Public WithEvents _Label1_12 As System.Windows.Forms.Label
	Public WithEvents _IntLoad5Config_1 As System.Windows.Forms.GroupBox
	Public WithEvents _LabelIntLoad5_1 As System.Windows.Forms.Label
	Public WithEvents _IntLoad5_1 As System.Windows.Forms.Panel
	Public WithEvents _Load_5IntI_1 As System.Windows.Forms.TextBox
	Public WithEvents _Line18_2 As System.Windows.Forms.Label
	Public WithEvents _Line5_2 As System.Windows.Forms.Label
	Public WithEvents _IntLoad5Switch_1 As System.Windows.Forms.Label
	Public WithEvents _Switch5_1 As System.Windows.Forms.Label
	''' <summary>
	''' Index 6 carries controls under both the 12 and the 48 stems, so index and stem together
	''' identify a control.
	''' </summary>
	Public WithEvents _Load_12IntI_6 As System.Windows.Forms.TextBox
	Public WithEvents _LabelIntLoad12_6 As System.Windows.Forms.Label
	Public WithEvents _IntLoad12_6 As System.Windows.Forms.Panel
	Public WithEvents _LoadID12Int_6 As System.Windows.Forms.TextBox
	Public WithEvents _Int12ILimit_6 As System.Windows.Forms.TextBox
	Public WithEvents _IntLoad12Close_6 As System.Windows.Forms.Button
	Public WithEvents _IntLoad12Send_6 As System.Windows.Forms.Button
	Public WithEvents _IntLoad12SwitchClose_6 As System.Windows.Forms.RadioButton
	Public WithEvents _IntLoad12SwitchOpen_6 As System.Windows.Forms.RadioButton
	Public WithEvents _Label1_14 As System.Windows.Forms.Label
	Public WithEvents _I12_6 As System.Windows.Forms.Label
	Public WithEvents _IntLoad12ILimit_6 As System.Windows.Forms.Label
	Public WithEvents _IntLoad12Config_6 As System.Windows.Forms.GroupBox
	Public WithEvents _IntLoad48SwitchOpen_6 As System.Windows.Forms.RadioButton
	Public WithEvents _IntLoad48SwitchClose_6 As System.Windows.Forms.RadioButton
	Public WithEvents _IntLoad48Send_6 As System.Windows.Forms.Button
	Public WithEvents _IntLoad48Close_6 As System.Windows.Forms.Button
	Public WithEvents _Int48ILimit_6 As System.Windows.Forms.TextBox
	Public WithEvents _LoadID48Int_6 As System.Windows.Forms.TextBox
	Public WithEvents _IntLoad48ILimit_6 As System.Windows.Forms.Label
End Class
