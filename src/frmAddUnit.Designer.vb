<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddUnit
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents UnitTypeList As ComboBox
    Friend WithEvents UnitNameField As TextBox
    Friend WithEvents UnitCodeField As TextBox
    Friend WithEvents UnitNameCaption As Label
    Friend WithEvents AddressField As TextBox
    Friend WithEvents AddressCaption As Label
    Friend WithEvents PhoneField As TextBox
    Friend WithEvents PhoneCaption As Label
    Friend WithEvents EmailField As TextBox
    Friend WithEvents EmailCaption As Label
    Friend WithEvents NotesCaption As Label
    Friend WithEvents OwnerCaption As Label
    Friend WithEvents LocationCaption As Label
    Friend WithEvents StatusCaption As Label
    Friend WithEvents StatusField As TextBox
    Friend WithEvents BrowseAction As Button
    Friend WithEvents StartDateField As MaskedTextBox
    Friend WithEvents EndDateField As MaskedTextBox
    Friend WithEvents DateCaption As Label
    Friend WithEvents RemarksField As TextBox
    Friend WithEvents ActiveOption As CheckBox
    Friend WithEvents SaveAction As Button
    Friend WithEvents CancelAction As Button
    Friend WithEvents DeleteAction As Button
    Friend WithEvents EnabledOption As CheckBox
    Friend WithEvents RecordingOption As CheckBox
    Friend WithEvents ChannelCaption As Label
    Friend WithEvents MotionOption As CheckBox
    Friend WithEvents PortCaption As Label
    Friend WithEvents TestAction As Button
    Friend WithEvents HostCaption As Label
    Friend WithEvents HostMaskField As MaskedTextBox
    Friend WithEvents PortMaskField As MaskedTextBox
    Friend WithEvents UserCaption As Label
    Friend WithEvents CameraGroupLayout As TableLayoutPanel
    Friend WithEvents CameraListLayout As FlowLayoutPanel
    Friend WithEvents CameraCaption As Label
    Friend WithEvents ChannelListLayout As FlowLayoutPanel
    Friend WithEvents ChannelLayout As Panel
    Friend WithEvents StreamGroupLayout As TableLayoutPanel
    Friend WithEvents StreamListLayout As FlowLayoutPanel
    Friend WithEvents StreamCaption As Label
    Friend WithEvents StreamFlowLayout As FlowLayoutPanel
    Friend WithEvents StreamLayout As Panel
    Friend WithEvents AlarmGroupLayout As TableLayoutPanel
    Friend WithEvents AlarmListLayout As FlowLayoutPanel
    Friend WithEvents AlarmCaption As Label
    Friend WithEvents AlarmFlowLayout As FlowLayoutPanel
    Friend WithEvents AlarmLayout As Panel
    Friend WithEvents ScheduleGroupLayout As TableLayoutPanel
    Friend WithEvents ScheduleListLayout As FlowLayoutPanel
    Friend WithEvents ScheduleCaption As Label
    Friend WithEvents ScheduleFlowLayout As FlowLayoutPanel
    Friend WithEvents ScheduleLayout As Panel
    Friend WithEvents ZoneListLayout As FlowLayoutPanel
    Friend WithEvents ZoneGroupLayout As TableLayoutPanel
    Friend WithEvents ZoneTableLayout As TableLayoutPanel
    Friend WithEvents CloseAction As Button
End Class
