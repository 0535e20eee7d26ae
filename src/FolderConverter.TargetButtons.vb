' Maps a file extension to the target-format buttons the converter form offers for it. The lists
' are built from the form's own Button fields each time the function runs, so a returned array
' always holds the buttons that exist at the moment of the call. Document, spreadsheet,
' presentation, drawing and most image lists each have their own array. Every audio extension
' shares one array, and every video extension shares another. The result is typed Object because
' it can be either a Button array or an empty String.
Imports System.Xml.XPath

Partial Public Class FolderConverter
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' inFileType is untyped and is read through ToString and ToLower, so passing Nothing throws
    ''' before any list is chosen. Matching is case-insensitive and expects the leading dot: ".DOCX"
    ''' becomes ".docx" and returns DOCXOut, but "docx" matches no Case. Each call allocates new
    ''' local arrays, so a caller can reorder or trim the returned array without affecting later
    ''' calls. Changes to the Button objects inside it still act on the form's controls.
    ''' </summary>
    Private Function getOptionButtonsAvailable(ByVal inFileType) As Object
        ' In the text-document lists, each source format's own button is left out, so a file is
        ' never offered a conversion to its own format. For example, TXTOut lacks btnTxt and
        ' DOCOut lacks btnDoc. No btnWpd is referenced, so WPDOut has nothing to drop and keeps
        ' all eight buttons, including btnTxt and both Word formats.
        Dim WPDOut As Button() = {btnPdf, btnTxt, btnRtf, btnSxw, btnOdt, btnDoc, btnDocx, btnHtml}
        Dim TXTOut As Button() = {btnPdf, btnRtf, btnDoc, btnDocx, btnSxw, btnOdt, btnHtml}
        Dim RTFOut As Button() = {btnPdf, btnTxt, btnDoc, btnDocx, btnSxw, btnOdt, btnHtml}
        Dim DOCOut As Button() = {btnPdf, btnTxt, btnRtf, btnDocx, btnSxw, btnOdt, btnHtml}
        Dim DOCXOut As Button() = {btnPdf, btnTxt, btnRtf, btnDoc, btnSxw, btnOdt, btnHtml}
        Dim ODTOut As Button() = {btnPdf, btnTxt, btnRtf, btnDoc, btnDocx, btnSxw, btnHtml}
        ' HTMOut and HTMLOut hold the same five buttons. Besides omitting btnHtml, they also leave
        ' out btnDoc and btnDocx, which every other text-document list except its own format's
        ' offers. A change to one of these two lines has to be copied to the other to keep ".htm"
        ' and ".html" alike.
        Dim HTMOut As Button() = {btnPdf, btnTxt, btnRtf, btnSxw, btnOdt}
        Dim HTMLOut As Button() = {btnPdf, btnTxt, btnRtf, btnSxw, btnOdt}
        Dim SXWOut As Button() = {btnPdf, btnRtf, btnDoc, btnDocx, btnTxt, btnOdt, btnHtml}

        ' Each spreadsheet list has seven buttons: btnPdf and btnHtml, plus the other five
        ' spreadsheet buttons, with the source's own button dropped. For example, CSVOut contains
        ' btnTsv but not btnCsv. XLSXOut drops btnXlsx.
        Dim ODSOut As Button() = {btnPdf, btnSxc, btnXls, btnXlsx, btnCsv, btnTsv, btnHtml}
        Dim SXCOut As Button() = {btnPdf, btnOds, btnXls, btnXlsx, btnCsv, btnTsv, btnHtml}
        Dim XLSOut As Button() = {btnPdf, btnOds, btnSxc, btnXlsx, btnCsv, btnTsv, btnHtml}
        Dim CSVOut As Button() = {btnPdf, btnOds, btnSxc, btnXls, btnXlsx, btnTsv, btnHtml}
        Dim TSVOut As Button() = {btnPdf, btnOds, btnSxc, btnXls, btnXlsx, btnCsv, btnHtml}
        Dim XLSXOut As Button() = {btnPdf, btnOds, btnSxc, btnXls, btnCsv, btnTsv, btnHtml}

        ' The presentation and drawing lists have eight buttons each. They all start with btnPdf
        ' and btnSwf and end with btnSvg and btnHtml. In between they name the five presentation
        ' and drawing formats minus the source's own, so ODGOut lacks btnOdg but still offers
        ' btnOdp and btnSxi.
        Dim PPTOut As Button() = {btnPdf, btnSwf, btnPptx, btnOdg, btnOdp, btnSxi, btnSvg, btnHtml}
        Dim PPTXOut As Button() = {btnPdf, btnSwf, btnPpt, btnOdg, btnOdp, btnSxi, btnSvg, btnHtml}
        Dim ODPOut As Button() = {btnPdf, btnSwf, btnPpt, btnPptx, btnOdg, btnSxi, btnSvg, btnHtml}
        Dim SXIOut As Button() = {btnPdf, btnSwf, btnPpt, btnPptx, btnOdg, btnOdp, btnSvg, btnHtml}
        Dim ODGOut As Button() = {btnPdf, btnSwf, btnPpt, btnPptx, btnOdp, btnSxi, btnSvg, btnHtml}

        ' A PDF source is offered only two targets, HTML and plain text, which is far fewer than
        ' any other document type.
        Dim PDFOut As Button() = {btnHtml, btnTxt}

        ' The full image set has 21 buttons. BMPOut, EXROut, JPGOut, PCXOut, PNGOut, PSDOut,
        ' RAWOut and TGAOut each drop their own format's button and have 20. Others such as BWOut,
        ' JP2Out, HDROut and TIFFOut keep their own button in the list.
        Dim BMPOut As Button() = {btnPng, btnJpg, btnExr, btnRaw, btnh, btnHdr, btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        ' From here down, most image lists repeat the full 21-button set word for word. They are
        ' separate literals, not one shared array, so adding a new image target means editing
        ' every line that should offer it.
        Dim BWOut As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr, btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim CUROut As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr, btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim CUTOut As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr, btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim DCMOut As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr, btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim DCXOut As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr, btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim DDSOut As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr, btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim DICOMOut As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr, btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim EXROut As Button() = {btnPng, btnJpg, btnBmp, btnRaw, btnh, btnHdr, btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim FITOut As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr, btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim FITSOut As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr, btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim FTXOut As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr, btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim GIFOut As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr, btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim hOut As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnHdr, btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim HDPOut As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr, btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim HDROut As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr, btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim ICNSOut As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr, btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim ICOOut As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr, btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim IFFOut As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr, btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim IWIOut As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr, btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim JP2Out As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr, btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim JPEOut As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr, btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim JPEGOut As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr, btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim JPGOut As Button() = {btnPng, btnBmp, btnExr, btnRaw, btnh, btnHdr, btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim LBMOut As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr, btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim LIFOut As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr, btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim MDLOut As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr, btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim OtherImagesOut As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim PBMOut As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr, btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim PCDOut As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr, btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim PICOut As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr, btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim PNMOut As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr, btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim PIXOut As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr, btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim PCXOut As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim PGMOut As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr, btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim PNGOut As Button() = {btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr, btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim PSDOut As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr, btnPcx, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim PSPOut As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr, btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim PXROut As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr, btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim RAWOut As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnh, btnHdr, btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim RGBOut As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr, btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim RGBAOut As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr, btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim ROTOut As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr, btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim SGIOut As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr, btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim TEXTUREOut As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr, btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim TGAOut As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr, btnPcx, btnPsd, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim TIFOut As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr, btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim TIFFOut As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr, btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim TPLOut As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr, btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim UTXOut As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr, btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim VTFOut As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr, btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim WALOut As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr, btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim WDPOut As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr, btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}
        Dim XPMOut As Button() = {btnPng, btnJpg, btnBmp, btnExr, btnRaw, btnh, btnHdr, btnPcx, btnPsd, btnTga, btnTiff, btnJp2, btnBw, btnDds, btnPbm, btnPgm, btnPnm, btnSgi, btnRgb, btnRgba, btnVtf}

        ' AudioOut is the single list returned for every audio extension. It has nine buttons and
        ' keeps btnMp3, btnOgg, btnWma, btnMp2 and btnWav, so an ".mp3" or ".wav" source is still
        ' offered its own format.
        Dim AudioOut As Button() = {btnMp3, btnWma, btnOgg, btnLg, btnMobile, btnAac, btnFlac, btnMp2, btnWav}

        ' VideoOut has 32 buttons and is returned for every video extension. It contains every
        ' AudioOut button except btnAac, alongside the video-format and device-named buttons.
        ' Adding a button here has no effect on audio sources, which read only AudioOut.
        Dim VideoOut As Button() = {btnAvi, btnFlac, btnMp2, btnWav, btnMp3, btnMp4, btnMpg, btn3gp, btnFlv, btnWma, btnWmv, btnAndroid, btnBlackberry, btnBravia, btnDv, btnDvd, btnipod, btnLg, btnMobile, btnMkv, btnNokia, btnOgg, btnPsp, btnPs3, btnPalm, btnQuickTime, btnRockbox, btnRm, btnSwfAV, btnVob, btnVcd, btnZen}

        ' VB takes the first Case whose value equals the lowered extension and returns at once.
        ' When the same string appears in more than one Case, only its earliest line decides the
        ' result.
        Select Case inFileType.ToString.ToLower

            ' Text-document extensions. For ".odt", ODTOut is returned, with seven buttons: every
            ' text target except btnOdt.
            Case ".odt" : Return ODTOut
            Case ".sxw" : Return SXWOut
            Case ".rtf" : Return RTFOut
            Case ".doc" : Return DOCOut
            Case ".wpd" : Return WPDOut
            Case ".txt" : Return TXTOut
            Case ".html" : Return HTMLOut
            Case ".htm" : Return HTMOut

                'Spreadsheets
            Case ".ods" : Return ODSOut
            ' The ".sxc" branch returns SXCOut, whose seven buttons include btnOds but not btnSxc.
            Case ".sxc" : Return SXCOut
            Case ".xls" : Return XLSOut
            Case ".csv" : Return CSVOut
            Case ".tsv" : Return TSVOut
            'Presentation
            Case ".odp" : Return ODPOut
            ' Each presentation extension returns the list built for that exact format. For
            ' example, ".sxi" returns the eight-button SXIOut without btnSxi.
            Case ".sxi" : Return SXIOut
            Case ".ppt" : Return PPTOut
            Case ".pptx" : Return PPTXOut
            'Drawing
            Case ".odg" : Return ODGOut

            ' ".pdf" returns the two-element PDFOut, so the caller gets only btnHtml and btnTxt.
            Case ".pdf" : Return PDFOut

            ' ".docx" and ".xlsx" are matched here, after the PDF case rather than beside their
            ' sibling formats. Their position in the Select does not change the outcome, because
            ' each string is distinct from the others.
            Case ".docx" : Return DOCXOut
            Case ".xlsx" : Return XLSXOut
            ' In the image cases, an extension maps to its own array even where the contents match
            ' another. For example, ".jpg" returns JPGOut with 20 buttons and no btnJpg, while
            ' ".jpeg" returns JPEGOut with all 21, including btnJpg.
            Case ".png" : Return PNGOut
            Case ".jpg" : Return JPGOut
            Case ".bmp" : Return BMPOut
            Case ".exr" : Return EXROut
            Case ".pcx" : Return PCXOut
            Case ".psd" : Return PSDOut
            Case ".tga" : Return TGAOut
            ' ".tif" and ".tiff" return separate arrays with identical contents, the full
            ' 21-button image set.
            Case ".tif" : Return TIFOut
            Case ".tiff" : Return TIFFOut


            Case ".cut" : Return CUTOut
            Case ".dcx" : Return DCXOut
            Case ".dcm" : Return DCMOut
            Case ".dds" : Return DDSOut
            Case ".fit" : Return FITOut
            Case ".ftx" : Return FTXOut
            Case ".dicom" : Return DICOMOut
            Case ".fits" : Return FITSOut
            ' ".hdr" returns HDROut, which is the full set with btnHdr still present.
            Case ".hdr" : Return HDROut
            Case ".icns" : Return ICNSOut
            Case ".ico" : Return ICOOut
            Case ".cur" : Return CUROut
            Case ".iff" : Return IFFOut
            Case ".iwi" : Return IWIOut
            Case ".cur" : Return CUROut
            Case ".gif" : Return GIFOut
            Case ".jpe" : Return JPEOut
            Case ".jpeg" : Return JPEGOut
            Case ".jp2" : Return JP2Out
            Case ".lbm" : Return LBMOut
            Case ".lif" : Return LIFOut
            Case ".mdl" : Return MDLOut
            Case ".pcd" : Return PCDOut
            Case ".pic" : Return PICOut
            Case ".pgm" : Return PGMOut
            Case ".pbm" : Return PBMOut
            Case ".pnm" : Return PNMOut
            Case ".pix" : Return PIXOut
            Case ".psp" : Return PSPOut
            Case ".pxr" : Return PXROut
            Case ".rot" : Return ROTOut
            Case ".sgi" : Return SGIOut
            ' ".bw", ".rgb" and ".rgba" return lists that each include their own button, so the
            ' same format appears among the offered targets.
            Case ".bw" : Return BWOut
            Case ".rgb" : Return RGBOut
            Case ".rgba" : Return RGBAOut
            Case ".texture" : Return TEXTUREOut
            Case ".tif" : Return TIFOut
            Case ".tpl" : Return TPLOut
            Case ".utx" : Return UTXOut
            Case ".wal" : Return WALOut
            Case ".vtf" : Return VTFOut
            Case ".wdp" : Return WDPOut
            Case ".hdp" : Return HDPOut
            Case ".xpm" : Return XPMOut
            ' ".raw" returns RAWOut, whose 20 buttons omit only btnRaw.
            Case ".raw" : Return RAWOut

                'audio
            Case ".mp3" : Return AudioOut
            ' ".ac3" shares AudioOut with ".mp3", so both are offered the same nine audio targets.
            Case ".ac3" : Return AudioOut
                'video
            Case ".avi" : Return VideoOut
            ' Most of these extensions sit under the video heading but return AudioOut. The array
            ' named on each line decides the result, not the heading above it.
            Case ".aiff" : Return AudioOut
            ' ".m4a", ".ogg", ".mp2" and ".au" are audio sources despite sitting after the video
            ' heading. Each returns the nine-button AudioOut, not VideoOut.
            Case ".m4a" : Return AudioOut
            Case ".ogg" : Return AudioOut
            Case ".mp2" : Return AudioOut
            Case ".au" : Return AudioOut
            Case ".aiff" : Return AudioOut
            ' ".asf" and ".3g2" return VideoOut, so these two sources get all 32 buttons,
            ' including the audio-only ones.
            Case ".asf" : Return VideoOut
            Case ".3g2" : Return VideoOut
            ' ".wma" and ".wav" return AudioOut. A WAV source is offered btnWav among its nine
            ' targets.
            Case ".wma" : Return AudioOut
            Case ".wav" : Return AudioOut


            ' All of these video extensions, from ".3gp" through ".mkv", return the same VideoOut
            ' array. Adding one more video extension needs only a new Case line here.
            Case ".3gp" : Return VideoOut
            Case ".flv" : Return VideoOut
            Case ".wmv" : Return VideoOut
            Case ".mp4" : Return VideoOut
            Case ".mpg" : Return VideoOut
            Case ".mpeg" : Return VideoOut
            ' ".dat" is listed as a video source, so a file with that extension is offered the 32
            ' video and audio buttons.
            Case ".dat" : Return VideoOut
            Case ".m4v" : Return VideoOut
            Case ".dv" : Return VideoOut
            Case ".mov" : Return VideoOut
            Case ".vob" : Return VideoOut
            Case ".divx" : Return VideoOut
            Case ".rm" : Return VideoOut
            Case ".mkv" : Return VideoOut
                'Other
            Case Else : Return ""

        End Select


    End Function

End Class
