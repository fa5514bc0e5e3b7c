Partial Class frmsiwakenyu
    Inherits System.Windows.Forms.Form

    Public WithEvents karishou3 As CsmCtl.textex
    Public WithEvents kasikingaku3 As CsmCtl.textex
    Public WithEvents karikingaku3 As CsmCtl.textex
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents tekiyouban3 As CsmCtl.textex
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents aitesakiban3 As CsmCtl.textex
    Public WithEvents karihojo3 As CsmCtl.textex
    Public WithEvents karikamoku3 As CsmCtl.textex
    Public WithEvents karikamomei3 As System.Windows.Forms.Label
    Public WithEvents karihojomei3 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents tekiyoumei2 As CsmCtl.textmoji
    Public WithEvents aitesakimei2 As CsmCtl.textmoji
    Public WithEvents kasihojomei2 As System.Windows.Forms.Label
    Public WithEvents kasishoumei2 As System.Windows.Forms.Label
    Public WithEvents kasihojo2 As CsmCtl.textex
    Public WithEvents kasishou2 As CsmCtl.textex
    Public WithEvents kasikamomei2 As System.Windows.Forms.Label
    Public WithEvents kasikamoku2 As CsmCtl.textex
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents hinyu2 As CsmCtl.textex
    Public WithEvents karishoumei2 As System.Windows.Forms.Label
    Public WithEvents karishou2 As CsmCtl.textex
    Public WithEvents kasikingaku2 As CsmCtl.textex
    Public WithEvents karikingaku2 As CsmCtl.textex
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents tekiyouban2 As CsmCtl.textex
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents aitesakiban2 As CsmCtl.textex
    Public WithEvents karihojo2 As CsmCtl.textex
    Public WithEvents karikamoku2 As CsmCtl.textex
    Public WithEvents karikamomei2 As System.Windows.Forms.Label
    Public WithEvents karihojomei2 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents tekiyoumei1 As CsmCtl.textmoji
    Public WithEvents aitesakimei1 As CsmCtl.textmoji
    Public WithEvents kasihojomei1 As System.Windows.Forms.Label
    Public WithEvents kasishoumei1 As System.Windows.Forms.Label
    Public WithEvents kasihojo1 As CsmCtl.textex
    Public WithEvents kasishou1 As CsmCtl.textex
End Class
