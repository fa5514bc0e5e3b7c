Partial Class frmsiwakenyu
    Inherits System.Windows.Forms.Form

    Public WithEvents tekiyouban5 As CsmCtl.textex
    Public WithEvents Label41 As System.Windows.Forms.Label
    Public WithEvents aitesakiban5 As CsmCtl.textex
    Public WithEvents karihojo5 As CsmCtl.textex
    Public WithEvents karikamoku5 As CsmCtl.textex
    Public WithEvents karikamomei5 As System.Windows.Forms.Label
    Public WithEvents karihojomei5 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Public WithEvents Label45 As System.Windows.Forms.Label


    Public WithEvents tekiyoumei6 As CsmCtl.textmoji
    Public WithEvents aitesakimei6 As CsmCtl.textmoji
    Public WithEvents kasihojomei6 As System.Windows.Forms.Label
    Public WithEvents kasishoumei6 As System.Windows.Forms.Label
    Public WithEvents kasihojo6 As CsmCtl.textex
    Public WithEvents kasishou6 As CsmCtl.textex
    Public WithEvents kasikamomei6 As System.Windows.Forms.Label
    Public WithEvents kasikamoku6 As CsmCtl.textex
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Public WithEvents hinyu6 As CsmCtl.textex
    Public WithEvents karishoumei6 As System.Windows.Forms.Label
    Public WithEvents karishou6 As CsmCtl.textex
    Public WithEvents kasikingaku6 As CsmCtl.textex
    Public WithEvents karikingaku6 As CsmCtl.textex
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Public WithEvents tekiyouban6 As CsmCtl.textex
    Public WithEvents Label30 As System.Windows.Forms.Label
    Public WithEvents aitesakiban6 As CsmCtl.textex
    Public WithEvents karihojo6 As CsmCtl.textex
    Public WithEvents karikamoku6 As CsmCtl.textex
    Public WithEvents karikamomei6 As System.Windows.Forms.Label
    Public WithEvents karihojomei6 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Public WithEvents Label34 As System.Windows.Forms.Label


    Public WithEvents tekiyoumei3 As CsmCtl.textmoji
    Public WithEvents aitesakimei3 As CsmCtl.textmoji
    Public WithEvents kasihojomei3 As System.Windows.Forms.Label
    Public WithEvents kasishoumei3 As System.Windows.Forms.Label
    Public WithEvents kasihojo3 As CsmCtl.textex
    Public WithEvents kasishou3 As CsmCtl.textex
    Public WithEvents kasikamomei3 As System.Windows.Forms.Label
    Public WithEvents kasikamoku3 As CsmCtl.textex
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents hinyu3 As CsmCtl.textex
    Public WithEvents karishoumei3 As System.Windows.Forms.Label
End Class
