Partial Class FolderConverter
	Inherits System.Windows.Forms.Form

	Friend WithEvents btnPng As BullsHitConverter.GlassButton
	Friend WithEvents btnBmp As BullsHitConverter.GlassButton
	Friend WithEvents btnExr As BullsHitConverter.GlassButton
	Friend WithEvents btnh As BullsHitConverter.GlassButton
	Friend WithEvents btnRaw As BullsHitConverter.GlassButton
	Friend WithEvents btnPbm As BullsHitConverter.GlassButton
	Friend WithEvents btnTiff As BullsHitConverter.GlassButton
	Friend WithEvents btnPcx As BullsHitConverter.GlassButton
	Friend WithEvents btnPsd As BullsHitConverter.GlassButton
	Friend WithEvents btnTga As BullsHitConverter.GlassButton
	Friend WithEvents btnDds As BullsHitConverter.GlassButton
	Friend WithEvents btnHdr As BullsHitConverter.GlassButton
	Friend WithEvents btnJp2 As BullsHitConverter.GlassButton
	Friend WithEvents btnPgm As BullsHitConverter.GlassButton
	Friend WithEvents btnPnm As BullsHitConverter.GlassButton
	Friend WithEvents btnSgi As BullsHitConverter.GlassButton
	Friend WithEvents btnBw As BullsHitConverter.GlassButton
	Friend WithEvents btnRgb As BullsHitConverter.GlassButton
	Friend WithEvents btnRgba As BullsHitConverter.GlassButton
	Friend WithEvents btnVtf As BullsHitConverter.GlassButton
	Friend WithEvents btnAvi As BullsHitConverter.GlassButton
	Friend WithEvents btnMp3 As BullsHitConverter.GlassButton
	Friend WithEvents btnMpg As BullsHitConverter.GlassButton
	Friend WithEvents btnFlv As BullsHitConverter.GlassButton
	Friend WithEvents btnWma As BullsHitConverter.GlassButton
	Friend WithEvents btnWmv As BullsHitConverter.GlassButton
	Friend WithEvents btnMp4 As BullsHitConverter.GlassButton
	Friend WithEvents btn3gp As BullsHitConverter.GlassButton
	Friend WithEvents btnOgg As BullsHitConverter.GlassButton
	Friend WithEvents btnQuickTime As BullsHitConverter.GlassButton
	Friend WithEvents btnDv As BullsHitConverter.GlassButton
	Friend WithEvents btnAndroid As BullsHitConverter.GlassButton
	Friend WithEvents btnDvd As BullsHitConverter.GlassButton

End Class
