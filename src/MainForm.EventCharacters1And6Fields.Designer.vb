Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    ''' <summary>
    ''' These fields are declared WithEvents, so any method with a Handles clause on one of them is
    ''' attached when the field is assigned and detached when the field is reassigned or set to
    ''' Nothing. Renaming a field means updating every Handles clause that names it.
    ''' </summary>
    Friend WithEvents EC5_ScriptAddField As System.Windows.Forms.GroupBox
    Friend WithEvents EC5_ScriptAddBtn As System.Windows.Forms.Button
    Friend WithEvents EC5_ScriptAddCmb As System.Windows.Forms.ComboBox
    Friend WithEvents EC5_ScriptList As System.Windows.Forms.ListBox
    Friend WithEvents EC5_EventField As System.Windows.Forms.GroupBox
    Friend WithEvents EC5_EventEditBtn As System.Windows.Forms.Button
    Friend WithEvents EC5_EventMoveField As System.Windows.Forms.GroupBox
    Friend WithEvents EC5_EventDownBtn As System.Windows.Forms.Button
    Friend WithEvents EC5_EventUpBtn As System.Windows.Forms.Button
    Friend WithEvents EC5_EventDelBtn As System.Windows.Forms.Button
    Friend WithEvents EC5_EventAddBtn As System.Windows.Forms.Button
    Friend WithEvents EC5_RouteSetBtn As System.Windows.Forms.Button
    Friend WithEvents EC5_EventList As System.Windows.Forms.ListBox
    ''' <summary>
    ''' The EC6_ and EC1_ groups declare the same controls with the same name suffixes. A control
    ''' added to one page has no counterpart on the other until it is declared there too.
    ''' </summary>
    Friend WithEvents EC6_LabelField As System.Windows.Forms.GroupBox
    Friend WithEvents EC6_LabelEditBtn As System.Windows.Forms.Button
    Friend WithEvents EC6_LabelMoveField As System.Windows.Forms.GroupBox
    Friend WithEvents EC6_LabelDownBtn As System.Windows.Forms.Button
    Friend WithEvents EC6_LabelUpBtn As System.Windows.Forms.Button
    Friend WithEvents EC6_LabelDelBtn As System.Windows.Forms.Button
    Friend WithEvents EC6_LabelAddBtn As System.Windows.Forms.Button
    Friend WithEvents EC6_LabelList As System.Windows.Forms.ListBox
    Friend WithEvents EC6_ScriptField As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Each page has both a ScriptList and a ScriptSubList. Handlers that read a selection must
    ''' take it from the list the button acts on.
    ''' </summary>
    Friend WithEvents EC6_ScriptSubList As System.Windows.Forms.ListBox
    Friend WithEvents EC6_PrevBtn As System.Windows.Forms.Button
    Friend WithEvents EC6_ScriptEditField As System.Windows.Forms.GroupBox
    Friend WithEvents EC6_ScriptAllDelBtn As System.Windows.Forms.Button
    Friend WithEvents EC6_ScriptMoveField As System.Windows.Forms.GroupBox
    Friend WithEvents EC6_ScriptDownBtn As System.Windows.Forms.Button
    Friend WithEvents EC6_ScriptUpBtn As System.Windows.Forms.Button
    Friend WithEvents EC6_ScriptEditBtn As System.Windows.Forms.Button
    Friend WithEvents EC6_ScriptDelBtn As System.Windows.Forms.Button
    Friend WithEvents EC6_ScriptAddField As System.Windows.Forms.GroupBox
    Friend WithEvents EC6_ScriptAddBtn As System.Windows.Forms.Button
    Friend WithEvents EC6_ScriptAddCmb As System.Windows.Forms.ComboBox
    Friend WithEvents EC6_ScriptList As System.Windows.Forms.ListBox
    Friend WithEvents EC6_EventField As System.Windows.Forms.GroupBox
    Friend WithEvents EC6_EventEditBtn As System.Windows.Forms.Button
    Friend WithEvents EC6_EventMoveField As System.Windows.Forms.GroupBox
    Friend WithEvents EC6_EventDownBtn As System.Windows.Forms.Button
    Friend WithEvents EC6_EventUpBtn As System.Windows.Forms.Button
    Friend WithEvents EC6_EventDelBtn As System.Windows.Forms.Button
    Friend WithEvents EC6_EventAddBtn As System.Windows.Forms.Button
    Friend WithEvents EC6_RouteSetBtn As System.Windows.Forms.Button
    Friend WithEvents EC6_EventList As System.Windows.Forms.ListBox
    ''' <summary>
    ''' Friend access lets other code in this assembly reach these controls directly, so a rename
    ''' can break code outside this form.
    ''' </summary>
    Friend WithEvents EC1_LabelField As System.Windows.Forms.GroupBox
    Friend WithEvents EC1_LabelEditBtn As System.Windows.Forms.Button
    Friend WithEvents EC1_LabelMoveField As System.Windows.Forms.GroupBox
    Friend WithEvents EC1_LabelDownBtn As System.Windows.Forms.Button
    Friend WithEvents EC1_LabelUpBtn As System.Windows.Forms.Button
    Friend WithEvents EC1_LabelDelBtn As System.Windows.Forms.Button
    Friend WithEvents EC1_LabelAddBtn As System.Windows.Forms.Button
    Friend WithEvents EC1_LabelList As System.Windows.Forms.ListBox
    Friend WithEvents EC1_ScriptField As System.Windows.Forms.GroupBox
    Friend WithEvents EC1_ScriptSubList As System.Windows.Forms.ListBox
    Friend WithEvents EC1_PrevBtn As System.Windows.Forms.Button
    Friend WithEvents EC1_ScriptEditField As System.Windows.Forms.GroupBox
    Friend WithEvents EC1_ScriptAllDelBtn As System.Windows.Forms.Button
    Friend WithEvents EC1_ScriptMoveField As System.Windows.Forms.GroupBox
    Friend WithEvents EC1_ScriptDownBtn As System.Windows.Forms.Button
    Friend WithEvents EC1_ScriptUpBtn As System.Windows.Forms.Button
    Friend WithEvents EC1_ScriptEditBtn As System.Windows.Forms.Button
    Friend WithEvents EC1_ScriptDelBtn As System.Windows.Forms.Button
    Friend WithEvents EC1_ScriptAddField As System.Windows.Forms.GroupBox
    Friend WithEvents EC1_ScriptAddBtn As System.Windows.Forms.Button
    Friend WithEvents EC1_ScriptAddCmb As System.Windows.Forms.ComboBox
    Friend WithEvents EC1_ScriptList As System.Windows.Forms.ListBox
    Friend WithEvents EC1_EventField As System.Windows.Forms.GroupBox
    Friend WithEvents EC1_EventEditBtn As System.Windows.Forms.Button
    Friend WithEvents EC1_EventMoveField As System.Windows.Forms.GroupBox
    Friend WithEvents EC1_EventDownBtn As System.Windows.Forms.Button
    Friend WithEvents EC1_EventUpBtn As System.Windows.Forms.Button

#End Region

End Class
