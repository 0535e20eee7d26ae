' Maps an input file's extension to the array of form buttons that stand for the output formats it
' can be converted to. getOptionButtonsAvailable builds one Button array per recognised extension
' from the form's button fields. It then lowercases its argument, picks one array with a Select
' Case and returns it as Object. Document, spreadsheet and presentation inputs each get their own
' list, raster images get lists of 20 or 21 image buttons, and all audio and all video extensions
' share one list per kind. An unmatched extension yields an empty String rather than an array, so
' callers have to check the result's type before treating it as buttons.
Partial Public Class FileConverter
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every candidate array is built on each call and only one is returned, so the caller gets a
    ''' fresh array it can reorder or trim without affecting later calls, though the buttons inside
    ''' are the form's own controls. The initialisers read the btn fields at call time, so the
    ''' method must run after the designer code has created the controls, or the arrays hold Nothing
    ''' entries. inFileType has no As clause, so it is an Object and the file needs Option Strict
    ''' Off; a Nothing argument fails at the ToString call in the Select Case.
    ''' </summary>
    Public Function getOptionButtonsAvailable(ByVal inFileType) As Object

        ' Text-document targets come from eight buttons: Pdf, Txt, Rtf, Sxw, Odt, Doc, Docx and
        ' Html. The wpd list holds all eight. Each of the txt, rtf, doc, docx, odt and sxw lists
        ' holds seven, leaving out the button of its own format, so an .rtf input is not offered
        ' Rtf as a target.
        Dim wpd As Button() = {btnPdf, btnTxt, btnRtf, btnSxw, btnOdt, btnDoc, btnDocx, btnHtml}
        Dim txt As Button() = {btnPdf, btnRtf, btnDoc, btnDocx, btnSxw, btnOdt, btnHtml}
        Dim rtf As Button() = {btnPdf, btnTxt, btnDoc, btnDocx, btnSxw, btnOdt, btnHtml}
        Dim doc As Button() = {btnPdf, btnTxt, btnRtf, btnDocx, btnSxw, btnOdt, btnHtml}
        Dim docx As Button() = {btnPdf, btnTxt, btnRtf, btnDoc, btnSxw, btnOdt, btnHtml}
        Dim odt As Button() = {btnPdf, btnTxt, btnRtf, btnDoc, btnDocx, btnSxw, btnHtml}
        ' Both HTML spellings get the same five targets; besides their own Html button, Doc and
        ' Docx are also absent from these two lists.
        Dim htm As Button() = {btnPdf, btnTxt, btnRtf, btnSxw, btnOdt}
        Dim html As Button() = {btnPdf, btnTxt, btnRtf, btnSxw, btnOdt}
        Dim sxw As Button() = {btnPdf, btnRtf, btnDoc, btnDocx, btnTxt, btnOdt, btnHtml}
        ' Spreadsheet inputs draw on Ods, Sxc, Xls, Xlsx, Csv and Tsv: each list is Pdf, then the
        ' five of those six that differ from the input format, then Html, seven buttons in all.
        ' For .csv that gives Pdf, Ods, Sxc, Xls, Xlsx, Tsv and Html.
        Dim ods As Button() = {btnPdf, btnSxc, btnXls, btnXlsx, btnCsv, btnTsv, btnHtml}
        Dim sxc As Button() = {btnPdf, btnOds, btnXls, btnXlsx, btnCsv, btnTsv, btnHtml}
        Dim xls As Button() = {btnPdf, btnOds, btnSxc, btnXlsx, btnCsv, btnTsv, btnHtml}
        Dim csv As Button() = {btnPdf, btnOds, btnSxc, btnXls, btnXlsx, btnTsv, btnHtml}
        Dim tsv As Button() = {btnPdf, btnOds, btnSxc, btnXls, btnXlsx, btnCsv, btnHtml}
        Dim xlsx As Button() = {btnPdf, btnOds, btnSxc, btnXls, btnCsv, btnTsv, btnHtml}
        ' Presentation inputs follow the same pattern with Swf, Ppt, Pptx, Odg, Odp, Sxi and Svg:
        ' Pdf, the six that are not the input's own format, and Html, eight buttons per list.
        Dim ppt As Button() = {btnPdf, btnSwf, btnPptx, btnOdg, btnOdp, btnSxi, btnSvg, btnHtml}
        Dim pptx As Button() = {btnPdf, btnSwf, btnPpt, btnOdg, btnOdp, btnSxi, btnSvg, btnHtml}
        Dim odp As Button() = {btnPdf, btnSwf, btnPpt, btnPptx, btnOdg, btnSxi, btnSvg, btnHtml}
        Dim sxi As Button() = {btnPdf, btnSwf, btnPpt, btnPptx, btnOdg, btnOdp, btnSvg, btnHtml}
        Dim odg As Button() = {btnPdf, btnSwf, btnPpt, btnPptx, btnOdp, btnSxi, btnSvg, btnHtml}
        ' A PDF input is offered just the two buttons Html and Txt.
        Dim pdf As Button() = {btnHtml, btnTxt}
        ' Image lists are drawn from a pool of 21 buttons. The bmp list has 20 entries because
        ' btnBmp is left out. The exr, jpg, pcx, png, psd, raw and tga lists likewise drop the
        ' button of their own format.
        Dim bmp As Button() = {btnPng, btnJpg, btnExr, btnRaw, btnh, btnHdr, btnPcx,
            btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm,
            btnSgi, btnRgb, btnRgba, btnVtf}
        ' This list and the other 21-entry image lists contain the full pool, so btnBw is among
        ' the targets here.
        Dim bw As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr,
            btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm,
            btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim cur As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr,
            btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm,
            btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim cut As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr,
            btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm,
            btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim dcm As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr,
            btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm,
            btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim dcx As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr,
            btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm,
            btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim dds As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr,
            btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm,
            btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim dicom As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr,
            btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm,
            btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim exr As Button() = {btnPng, btnJpg, btnBmp, btnRaw, btnh, btnHdr, btnPcx,
            btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm,
            btnSgi, btnRgb, btnRgba, btnVtf}
        Dim fit As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr,
            btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm,
            btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim fits As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr,
            btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm,
            btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim ftx As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr,
            btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm,
            btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim gif As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr,
            btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm,
            btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim hdp As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr,
            btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm,
            btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim hdr As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr,
            btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm,
            btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim icns As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr,
            btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm,
            btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim ico As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr,
            btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm,
            btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim iff As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr,
            btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm,
            btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim iwi As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr,
            btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm,
            btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim jp2 As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr,
            btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm,
            btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim jpe As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr,
            btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm,
            btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim jpeg As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr,
            btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm,
            btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        ' btnJpg is omitted here, but the jpe and jpeg lists above keep it. Traced through the
        ' Select Case, ".jpeg" returns 21 buttons including Jpg, while ".jpg" returns these 20
        ' starting with btnPng and btnBmp.
        Dim jpg As Button() = {btnPng, btnBmp, btnExr, btnRaw, btnh, btnHdr, btnPcx,
            btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm,
            btnSgi, btnRgb, btnRgba, btnVtf}
        Dim lbm As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr,
            btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm,
            btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim lif As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr,
            btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm,
            btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim mdl As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr,
            btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm,
            btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim pbm As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr,
            btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm,
            btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim pcd As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr,
            btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm,
            btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim pic As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr,
            btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm,
            btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim pnm As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr,
            btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm,
            btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim pix As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr,
            btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm,
            btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim pcx As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr,
            btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm,
            btnSgi, btnRgb, btnRgba, btnVtf}
        Dim pgm As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr,
            btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm,
            btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        ' The png list starts at btnJpg because btnPng, which heads the other image lists, is the
        ' one dropped.
        Dim png As Button() = {btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr, btnPcx,
            btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm,
            btnSgi, btnRgb, btnRgba, btnVtf}
        Dim psd As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr,
            btnPcx, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm,
            btnSgi, btnRgb, btnRgba, btnVtf}
        Dim psp As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr,
            btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm,
            btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim pxr As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr,
            btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm,
            btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        ' btnRaw is dropped here, so the list runs straight from btnExr to btnh.
        Dim raw As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnh, btnHdr,
            btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm,
            btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim rgb As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr,
            btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm,
            btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim rgba As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr,
            btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm,
            btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim rot As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr,
            btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm,
            btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim sgi As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr,
            btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm,
            btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim texture As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr,
            btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm,
            btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim tga As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr,
            btnPcx, btnPsd, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm,
            btnSgi, btnRgb, btnRgba, btnVtf}
        Dim tif As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr,
            btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm,
            btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim tiff As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr,
            btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm,
            btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim tpl As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr,
            btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm,
            btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim utx As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr,
            btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm,
            btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim vtf As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr,
            btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm,
            btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim wal As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr,
            btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm,
            btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim wdp As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr,
            btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm,
            btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim xpm As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr,
            btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm,
            btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        ' Every audio extension in the Select Case below maps to this one nine-button list.
        ' Because of that, an .mp3 or .wav input still has its own format among its targets,
        ' unlike most document and image lists.
        Dim audio As Button() = {btnMp3, btnWma, btnOgg, btnLg, btnMobile, btnAac, btnFlac, btnMp2, btnWav}
        ' Every video extension shares this 32-button list. Eight of its buttons are the same
        ' controls as in the audio list: Mp3, Wma, Ogg, Lg, Mobile, Flac, Mp2 and Wav. btnAac is
        ' the only audio button missing here.
        Dim video As Button() = {btnAvi, btnFlac, btnMp2, btnWav, btnMp3, btnMp4, btnMpg,
            btn3gp, btnFlv, btnWma, btnWmv, btnAndroid, btnBlackberry, btnBravia, btnDv,
            btnDvd, btnipod, btnLg, btnMobile, btnMkv, btnNokia, btnOgg, btnPsp, btnPs3,
            btnPalm, btnQuickTime, btnRockbox, btnRm, btnSwfAV, btnVob, btnVcd, btnZen}

        ' The extension is matched with its leading dot and after ToLower, so ".PNG" and ".png"
        ' both select the png array. Plain "png" without the dot, or a whole file name or path,
        ' matches no Case and falls through to Case Else. Any caller has to pass only the dotted
        ' extension, for example as returned by Path.GetExtension.
        Select Case inFileType.ToString.ToLower
            Case ".odt"
                Return odt
            Case ".sxw"
                Return sxw
            Case ".rtf"
                Return rtf
            Case ".doc"
                Return doc
            Case ".wpd"
                Return wpd
            Case ".txt"
                Return txt
            Case ".html"
                Return html
            Case ".htm"
                Return htm
            Case ".ods"
                Return ods
            Case ".sxc"
                Return sxc
            Case ".xls"
                Return xls
            Case ".csv"
                Return csv
            Case ".tsv"
                Return tsv
            Case ".odp"
                Return odp
            Case ".sxi"
                Return sxi
            Case ".ppt"
                Return ppt
            Case ".pptx"
                Return pptx
            Case ".odg"
                Return odg
            Case ".pdf"
                Return pdf
            Case ".docx"
                Return docx
            Case ".xlsx"
                Return xlsx
            ' Raster image extensions each select their own array, although apart from the lists
            ' that drop their own format's button, those arrays hold the same 21 buttons in the
            ' same order. Spellings of one format, such as .tif and .tiff or .jpe, .jpeg and .jpg,
            ' have separate cases and separate arrays, so a change to one spelling's list does not
            ' carry over to the others.
            Case ".png"
                Return png
            Case ".jpg"
                Return jpg
            Case ".bmp"
                Return bmp
            Case ".exr"
                Return exr
            Case ".pcx"
                Return pcx
            Case ".psd"
                Return psd
            Case ".tga"
                Return tga
            Case ".tif"
                Return tif
            Case ".tiff"
                Return tiff
            Case ".cut"
                Return cut
            Case ".dcx"
                Return dcx
            Case ".dcm"
                Return dcm
            Case ".dds"
                Return dds
            Case ".fit"
                Return fit
            Case ".ftx"
                Return ftx
            Case ".dicom"
                Return dicom
            Case ".fits"
                Return fits
            Case ".hdr"
                Return hdr
            Case ".icns"
                Return icns
            Case ".ico"
                Return ico
            Case ".cur"
                Return cur
            Case ".iff"
                Return iff
            Case ".iwi"
                Return iwi
            Case ".cur"
                Return cur
            Case ".gif"
                Return gif
            Case ".jpe"
                Return jpe
            Case ".jpeg"
                Return jpeg
            Case ".jp2"
                Return jp2
            Case ".lbm"
                Return lbm
            Case ".lif"
                Return lif
            Case ".mdl"
                Return mdl
            Case ".pcd"
                Return pcd
            Case ".pic"
                Return pic
            Case ".pgm"
                Return pgm
            Case ".pbm"
                Return pbm
            Case ".pnm"
                Return pnm
            Case ".pix"
                Return pix
            Case ".psp"
                Return psp
            Case ".pxr"
                Return pxr
            Case ".rot"
                Return rot
            Case ".sgi"
                Return sgi
            Case ".bw"
                Return bw
            Case ".rgb"
                Return rgb
            Case ".rgba"
                Return rgba
            Case ".texture"
                Return texture
            Case ".tif"
                Return tif
            Case ".tpl"
                Return tpl
            Case ".utx"
                Return utx
            Case ".wal"
                Return wal
            Case ".vtf"
                Return vtf
            Case ".wdp"
                Return wdp
            Case ".hdp"
                Return hdp
            Case ".xpm"
                Return xpm
            Case ".raw"
                Return raw
            ' From here on, audio extensions such as .mp3, .ac3, .m4a and .au return the audio
            ' array, and video extensions such as .avi, .mov, .mkv and .dat return the video
            ' array. Adding another media extension therefore only needs a Case that returns one
            ' of the two shared lists, with no new array.
            Case ".mp3"
                Return audio
            Case ".ac3"
                Return audio
            Case ".avi"
                Return video
            Case ".aiff"
                Return audio
            Case ".m4a"
                Return audio
            Case ".ogg"
                Return audio
            Case ".mp2"
                Return audio
            Case ".au"
                Return audio
            Case ".aiff"
                Return audio
            Case ".asf"
                Return video
            Case ".3g2"
                Return video
            Case ".wma"
                Return audio
            Case ".wav"
                Return audio
            Case ".3gp"
                Return video
            Case ".flv"
                Return video
            Case ".wmv"
                Return video
            Case ".mp4"
                Return video
            Case ".mpg"
                Return video
            Case ".mpeg"
                Return video
            Case ".dat"
                Return video
            Case ".m4v"
                Return video
            Case ".dv"
                Return video
            Case ".mov"
                Return video
            Case ".vob"
                Return video
            Case ".divx"
                Return video
            Case ".rm"
                Return video
            Case ".mkv"
                Return video
            ' Any extension not listed ends here and gets a String instead of a Button array. The
            ' function returns Object, so the compiler accepts both. A caller that converts the
            ' result to Button() with DirectCast or CType without checking first will throw
            ' InvalidCastException for such input.
            Case Else
                Return ""
        End Select

    End Function

End Class
