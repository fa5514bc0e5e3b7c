Partial Class frmsuitou
    Inherits System.Windows.Forms.Form

    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents suihojomei As System.Windows.Forms.Label
    Public WithEvents suishouhimei As System.Windows.Forms.Label
    Public WithEvents lblkamoku9 As Label
    Public WithEvents lblkamoku10 As Label
    Public WithEvents lblkamoku11 As Label
    Public WithEvents suikamomei As Label
    Public WithEvents lblkamoku12 As Label
    Public WithEvents lblkamoku13 As Label
    Public WithEvents lblkamoku14 As Label
    Public WithEvents lblkamoku15 As Label
    Public WithEvents lblkamoku1 As Label
    Public WithEvents lblkamoku2 As Label
    Public WithEvents lblkamoku3 As Label
    Public WithEvents lblkamoku4 As Label
    Public WithEvents lblkamo As Label
    Public WithEvents lblkamoku5 As Label
    Public WithEvents lblkamoku6 As Label
    Public WithEvents lblkamoku7 As Label
    Public WithEvents lblkamoku8 As Label
End Class
