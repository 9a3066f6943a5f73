' Declares the control fields of the partial MainForm class, a Windows Forms Form. Every field is
' Friend WithEvents, so methods anywhere in the class can receive a control's events through a
' Handles clause, and Visual Basic moves those handlers over when a field is given a different
' control. No control is created in this part, so each field holds Nothing until it is assigned,
' and until then a Handles binding on it receives no events. Several groups of fields differ only
' in a prefix or number, such as the EC4_ and EC5_ sets that share suffixes and types.
Partial Class MainForm
	Inherits System.Windows.Forms.Form
	Friend WithEvents MC_ImagePanel As System.Windows.Forms.Panel
	''' <summary>
	''' Eight RadioButton fields in a text group and an image group, each numbered 1 to 4.
	''' RadioButtons in the same container clear each other when one is checked, so their grouping
	''' comes from the controls they are added to, not from the order of these fields.
	''' </summary>
	Friend WithEvents CountDownText4Prev As System.Windows.Forms.RadioButton
	Friend WithEvents CountDownText3Prev As System.Windows.Forms.RadioButton
	Friend WithEvents CountDownText2Prev As System.Windows.Forms.RadioButton
	Friend WithEvents CountDownText1Prev As System.Windows.Forms.RadioButton
	Friend WithEvents CountDownImg1Prev As System.Windows.Forms.RadioButton
	Friend WithEvents CountDownImg2Prev As System.Windows.Forms.RadioButton
	Friend WithEvents CountDownImg4Prev As System.Windows.Forms.RadioButton
	Friend WithEvents CountDownImg3Prev As System.Windows.Forms.RadioButton
	''' <summary>
	''' GroupBox fields; a GroupBox is a container, so any control added to one is moved, hidden and
	''' disabled together with it.
	''' </summary>
	Friend WithEvents CS_DummyField2 As System.Windows.Forms.GroupBox
	Friend WithEvents MC_DummyField2 As System.Windows.Forms.GroupBox
	Friend WithEvents MC_DummyField1 As System.Windows.Forms.GroupBox
	Friend WithEvents MC_DummyField3 As System.Windows.Forms.GroupBox
	Friend WithEvents MC_DummyField5 As System.Windows.Forms.GroupBox
	Friend WithEvents MC_DummyField4 As System.Windows.Forms.GroupBox
	''' <summary>
	''' Six PictureBox fields numbered 1 to 6. One handler can list several of them in a single
	''' Handles clause and use its sender argument to tell which one raised the event.
	''' </summary>
	Friend WithEvents MC1_LifeCountPic As System.Windows.Forms.PictureBox
	Friend WithEvents MC2_LifeCountPic As System.Windows.Forms.PictureBox
	Friend WithEvents MC3_LifeCountPic As System.Windows.Forms.PictureBox
	Friend WithEvents MC4_LifeCountPic As System.Windows.Forms.PictureBox
	Friend WithEvents MC5_LifeCountPic As System.Windows.Forms.PictureBox
	Friend WithEvents MC6_LifeCountPic As System.Windows.Forms.PictureBox
	''' <summary>
	''' The EC4_ fields start here. Their suffixes and types recur in the EC5_ fields below, so a
	''' handler written for one set receives no events from the other unless its Handles clause
	''' names both.
	''' </summary>
	Friend WithEvents EC4_ScriptField As System.Windows.Forms.GroupBox
	Friend WithEvents EC4_ScriptSubList As System.Windows.Forms.ListBox
	Friend WithEvents EC4_PrevBtn As System.Windows.Forms.Button
	Friend WithEvents EC4_ScriptEditField As System.Windows.Forms.GroupBox
	Friend WithEvents EC4_ScriptAllDelBtn As System.Windows.Forms.Button
	Friend WithEvents EC4_ScriptMoveField As System.Windows.Forms.GroupBox
	Friend WithEvents EC4_ScriptDownBtn As System.Windows.Forms.Button
	Friend WithEvents EC4_ScriptUpBtn As System.Windows.Forms.Button
	Friend WithEvents EC4_ScriptEditBtn As System.Windows.Forms.Button
	Friend WithEvents EC4_ScriptDelBtn As System.Windows.Forms.Button
	Friend WithEvents EC4_ScriptAddField As System.Windows.Forms.GroupBox
	Friend WithEvents EC4_ScriptAddBtn As System.Windows.Forms.Button
	Friend WithEvents EC4_ScriptList As System.Windows.Forms.ListBox
	''' <summary>
	''' The event group follows the same list-and-buttons shape as the script group above, with its
	''' up and down buttons declared next to a separate GroupBox.
	''' </summary>
	Friend WithEvents EC4_EventField As System.Windows.Forms.GroupBox
	Friend WithEvents EC4_RouteSetBtn As System.Windows.Forms.Button
	Friend WithEvents EC4_EventList As System.Windows.Forms.ListBox
	Friend WithEvents EC4_EventMoveField As System.Windows.Forms.GroupBox
	Friend WithEvents EC4_EventDownBtn As System.Windows.Forms.Button
	Friend WithEvents EC4_EventUpBtn As System.Windows.Forms.Button
	Friend WithEvents EC4_EventDelBtn As System.Windows.Forms.Button
	Friend WithEvents EC4_EventAddBtn As System.Windows.Forms.Button
	Friend WithEvents EC4_EventEditBtn As System.Windows.Forms.Button
	Friend WithEvents EC4_LabelField As System.Windows.Forms.GroupBox
	Friend WithEvents EC4_LabelEditBtn As System.Windows.Forms.Button
	Friend WithEvents EC4_LabelMoveField As System.Windows.Forms.GroupBox
	Friend WithEvents EC4_LabelDownBtn As System.Windows.Forms.Button
	Friend WithEvents EC4_LabelUpBtn As System.Windows.Forms.Button
	Friend WithEvents EC4_LabelDelBtn As System.Windows.Forms.Button
	Friend WithEvents EC4_LabelAddBtn As System.Windows.Forms.Button
	Friend WithEvents EC4_LabelList As System.Windows.Forms.ListBox
	''' <summary>
	''' The EC5_ label fields match the EC4_ label fields above in suffix and control type.
	''' </summary>
	Friend WithEvents EC5_LabelField As System.Windows.Forms.GroupBox
	Friend WithEvents EC5_LabelEditBtn As System.Windows.Forms.Button
	Friend WithEvents EC5_LabelMoveField As System.Windows.Forms.GroupBox
	Friend WithEvents EC5_LabelDownBtn As System.Windows.Forms.Button
	Friend WithEvents EC5_LabelUpBtn As System.Windows.Forms.Button
	Friend WithEvents EC5_LabelDelBtn As System.Windows.Forms.Button
	Friend WithEvents EC5_LabelAddBtn As System.Windows.Forms.Button
	Friend WithEvents EC5_LabelList As System.Windows.Forms.ListBox
	''' <summary>
	''' The EC5_ script fields repeat the EC4_ script fields from the group box down to
	''' EC4_ScriptDelBtn, in the same order.
	''' </summary>
	Friend WithEvents EC5_ScriptField As System.Windows.Forms.GroupBox
	Friend WithEvents EC5_ScriptSubList As System.Windows.Forms.ListBox
	Friend WithEvents EC5_PrevBtn As System.Windows.Forms.Button
	Friend WithEvents EC5_ScriptEditField As System.Windows.Forms.GroupBox
	Friend WithEvents EC5_ScriptAllDelBtn As System.Windows.Forms.Button
	Friend WithEvents EC5_ScriptMoveField As System.Windows.Forms.GroupBox
	Friend WithEvents EC5_ScriptDownBtn As System.Windows.Forms.Button
	Friend WithEvents EC5_ScriptUpBtn As System.Windows.Forms.Button
	Friend WithEvents EC5_ScriptEditBtn As System.Windows.Forms.Button
	Friend WithEvents EC5_ScriptDelBtn As System.Windows.Forms.Button
End Class
