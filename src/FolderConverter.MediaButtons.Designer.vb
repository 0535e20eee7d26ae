Partial Class FolderConverter
	Inherits System.Windows.Forms.Form

	Friend WithEvents btnPng As CodeVendor.Controls.GlassButton
	Friend WithEvents btnBmp As CodeVendor.Controls.GlassButton
	Friend WithEvents btnExr As CodeVendor.Controls.GlassButton
	Friend WithEvents btnh As CodeVendor.Controls.GlassButton
	Friend WithEvents btnRaw As CodeVendor.Controls.GlassButton
	Friend WithEvents btnPbm As CodeVendor.Controls.GlassButton
	Friend WithEvents btnTiff As CodeVendor.Controls.GlassButton
	Friend WithEvents btnPcx As CodeVendor.Controls.GlassButton
	Friend WithEvents btnPsd As CodeVendor.Controls.GlassButton
	Friend WithEvents btnTga As CodeVendor.Controls.GlassButton
	Friend WithEvents btnDds As CodeVendor.Controls.GlassButton
	Friend WithEvents btnHdr As CodeVendor.Controls.GlassButton
	Friend WithEvents btnJp2 As CodeVendor.Controls.GlassButton
	Friend WithEvents btnPgm As CodeVendor.Controls.GlassButton
	Friend WithEvents btnPnm As CodeVendor.Controls.GlassButton
	Friend WithEvents btnSgi As CodeVendor.Controls.GlassButton
	Friend WithEvents btnBw As CodeVendor.Controls.GlassButton
	Friend WithEvents btnRgb As CodeVendor.Controls.GlassButton
	Friend WithEvents btnRgba As CodeVendor.Controls.GlassButton
	Friend WithEvents btnVtf As CodeVendor.Controls.GlassButton
	Friend WithEvents btnAvi As CodeVendor.Controls.GlassButton
	Friend WithEvents btnMp3 As CodeVendor.Controls.GlassButton
	Friend WithEvents btnMpg As CodeVendor.Controls.GlassButton
	Friend WithEvents btnFlv As CodeVendor.Controls.GlassButton
	Friend WithEvents btnWma As CodeVendor.Controls.GlassButton
	Friend WithEvents btnWmv As CodeVendor.Controls.GlassButton
	Friend WithEvents btnMp4 As CodeVendor.Controls.GlassButton
	Friend WithEvents btn3gp As CodeVendor.Controls.GlassButton
	Friend WithEvents btnOgg As CodeVendor.Controls.GlassButton
	Friend WithEvents btnQuickTime As CodeVendor.Controls.GlassButton
	Friend WithEvents btnDv As CodeVendor.Controls.GlassButton
	Friend WithEvents btnAndroid As CodeVendor.Controls.GlassButton
	Friend WithEvents btnDvd As CodeVendor.Controls.GlassButton

End Class
