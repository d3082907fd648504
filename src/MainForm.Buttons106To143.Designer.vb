Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button143 As Button
    Friend WithEvents Button142 As Button
    Friend WithEvents Button141 As Button
    Friend WithEvents Button140 As Button
    Friend WithEvents Button139 As Button
    Friend WithEvents Button138 As Button
    Friend WithEvents Button137 As Button
    Friend WithEvents Button136 As Button
    Friend WithEvents Button135 As Button
    Friend WithEvents Button134 As Button
    Friend WithEvents Button133 As Button
    Friend WithEvents Button132 As Button
    Friend WithEvents Button131 As Button
    Friend WithEvents Button130 As Button
    Friend WithEvents Button129 As Button
    Friend WithEvents Button128 As Button
    Friend WithEvents Button127 As Button
    Friend WithEvents Button126 As Button
    Friend WithEvents Button125 As Button
    Friend WithEvents Button124 As Button
    Friend WithEvents Button123 As Button
    Friend WithEvents Button122 As Button
    Friend WithEvents Button121 As Button
    Friend WithEvents Button120 As Button
    Friend WithEvents Button119 As Button
    Friend WithEvents Button118 As Button
    Friend WithEvents Button117 As Button
    Friend WithEvents Button116 As Button
    Friend WithEvents Button115 As Button
    Friend WithEvents Button114 As Button
    Friend WithEvents Button113 As Button
    Friend WithEvents Button112 As Button
    Friend WithEvents Button111 As Button
    Friend WithEvents Button110 As Button
    Friend WithEvents Button109 As Button
    Friend WithEvents Button108 As Button
    Friend WithEvents Button107 As Button
    Friend WithEvents Button106 As Button
End Class
