Partial Class frmSetMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents lblTOCC34 As System.Windows.Forms.Label
    Friend WithEvents lblTOCC33 As System.Windows.Forms.Label
    Friend WithEvents lblTOCC32 As System.Windows.Forms.Label
    Friend WithEvents lblTOCC31 As System.Windows.Forms.Label
    Friend WithEvents lblTOCC30 As System.Windows.Forms.Label
    Friend WithEvents lblTOCC24 As System.Windows.Forms.Label
    Friend WithEvents lblTOCC23 As System.Windows.Forms.Label
    Friend WithEvents lblTOCC22 As System.Windows.Forms.Label
    Friend WithEvents lblTOCC21 As System.Windows.Forms.Label
    Friend WithEvents lblTOCC20 As System.Windows.Forms.Label
    Friend WithEvents lblTOCC14 As System.Windows.Forms.Label
    Friend WithEvents lblTOCC13 As System.Windows.Forms.Label
    Friend WithEvents lblTOCC12 As System.Windows.Forms.Label
    Friend WithEvents lblTOCC11 As System.Windows.Forms.Label
    Friend WithEvents lblTOCC10 As System.Windows.Forms.Label
    Friend WithEvents lblTOCC04 As System.Windows.Forms.Label
    Friend WithEvents lblTOCC03 As System.Windows.Forms.Label
    Friend WithEvents lblTOCC02 As System.Windows.Forms.Label
    Friend WithEvents lblTOCC01 As System.Windows.Forms.Label
    Friend WithEvents lblTOCC00 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents txtNetBIOSorg As System.Windows.Forms.TextBox
    Friend WithEvents lblFirmware As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents lblIPname As System.Windows.Forms.Label
    Friend WithEvents lblIPadrs As System.Windows.Forms.Label
End Class
