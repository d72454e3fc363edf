' Defines a flat table of named Long constants and nothing else: there are no methods and no
' values that change, so there is no call order and no shared state to manage. Callers pass these
' numbers as option identifiers, flag masks, mode selectors and format codes, and compare returned
' numbers against them, so the numeric values themselves are the contract. Groups are marked only
' by name prefix and by the pattern of their values. Some groups hold powers of two that are
' combined with Or and tested with And, while others are plain sequences that must be compared for
' equality. Several values repeat across groups or within one group, so a number only has meaning
' together with the option or call it is used with.
Option Strict Off
Option Explicit On
''' <summary>
''' Option Strict Off lets these Long values flow into Integer variables or parameters without an
''' explicit CInt, while Option Explicit On still forces every variable to be declared. Every value
''' in the module lies between -2147483392 and 1140982016, so each fits in a 32-bit Integer and such
''' a narrowing conversion cannot overflow. A Module's members are shared and reachable unqualified
''' from anywhere in the project. A Const is copied into the calling code at compile time, so a
''' changed value here only takes effect in code that is rebuilt.
''' </summary>
Module OutsideX
    ''' <summary>
    ''' The three version parts are kept as separate numbers and are compared as a tuple: major
    ''' first, then minor, then dot. Joining them into text and comparing strings goes wrong once a
    ''' part reaches two digits, because "8.10.0" sorts before "8.4.1" as text even though 10 is
    ''' greater than 4.
    ''' </summary>
    Public Const OIX_MAJORVERSION As Long = 8
    Public Const OIX_MINORVERSION As Long = 4
    Public Const OIX_DOTVERSION As Long = 1
    ''' <summary>
    ''' ADTYPE_NODATA is 0, while URL and BOOKMARK are 1 and 2, so a Long that was never assigned
    ''' already reads as no data. An unset variable and an explicit NODATA therefore cannot be told
    ''' apart.
    ''' </summary>
    Public Const ADTYPE_NODATA As Long = 0
    Public Const ADTYPE_URL As Long = 1
    Public Const ADTYPE_BOOKMARK As Long = 2
    ''' <summary>
    ''' Only two antialias values exist, and OFF is 0, so a Long left at its default selects OFF
    ''' rather than ALL.
    ''' </summary>
    Public Const SCCVW_ANTIALIAS_OFF As Long = 0
    Public Const SCCVW_ANTIALIAS_ALL As Long = 1
    ''' <summary>
    ''' Sort values start at 1, not 0, so a Long that was never assigned holds 0 and matches none of
    ''' the four sort names.
    ''' </summary>
    Public Const SCCVW_SORT_NONE As Long = 1
    Public Const SCCVW_SORT_NAME As Long = 2
    Public Const SCCVW_SORT_SIZE As Long = 3
    Public Const SCCVW_SORT_DATE As Long = 4
    ''' <summary>
    ''' SCCVW_FITMODE_ORIGINAL and SCCVW_FITMODE_PIXELS share the value 1, so a fit mode read back
    ''' as 1 cannot be mapped to one name. A Select Case that lists both as separate cases only ever
    ''' runs the first of the two. The remaining fit modes run from 2 through 7 without gaps.
    ''' </summary>
    Public Const SCCVW_FITMODE_ORIGINAL As Long = 1
    Public Const SCCVW_FITMODE_PIXELS As Long = 1
    Public Const SCCVW_FITMODE_WINDOW As Long = 2
    Public Const SCCVW_FITMODE_WINDOWHEIGHT As Long = 3
    Public Const SCCVW_FITMODE_WINDOWWIDTH As Long = 4
    Public Const SCCVW_FITMODE_STRETCHWINDOW As Long = 5
    Public Const SCCVW_FITMODE_BEST As Long = 6
    Public Const SCCVW_FITMODE_IMAGESIZE As Long = 7
    ''' <summary>
    ''' SCCVW_PRINTASPECT_SCALE and SCCVW_PRINTASPECT_ORIGINAL are both 1, the same aliasing as in
    ''' the fit modes. STRETCH and IMAGESIZE follow at 2 and 3, so only three distinct print aspect
    ''' numbers exist.
    ''' </summary>
    Public Const SCCVW_PRINTASPECT_SCALE As Long = 1
    Public Const SCCVW_PRINTASPECT_ORIGINAL As Long = 1
    Public Const SCCVW_PRINTASPECT_STRETCH As Long = 2
    Public Const SCCVW_PRINTASPECT_IMAGESIZE As Long = 3
    ''' <summary>
    ''' Each rotation value equals the angle in its name, so a quarter-turn step is (current + 90)
    ''' Mod 360. For example, from SCCVW_ROTATION_270, (270 + 90) Mod 360 = 0, which is
    ''' SCCVW_ROTATION_NONE. An angle such as 45 has no name in this group.
    ''' </summary>
    Public Const SCCVW_ROTATION_NONE As Long = 0
    Public Const SCCVW_ROTATION_90 As Long = 90
    Public Const SCCVW_ROTATION_180 As Long = 180
    Public Const SCCVW_ROTATION_270 As Long = 270
    ''' <summary>
    ''' SCCVW_NOTREADYCOPYTOCLIP is 0, and the other three are distinct bits (1, 2, 4), so a
    ''' capability value is tested with And. For example, a value of 5 has CANCOPYTOCLIP (5 And 1 =
    ''' 1) and CANPASTEFROMCLIP (5 And 4 = 4) but not CANCUTTOCLIP (5 And 2 = 0). (value And
    ''' SCCVW_NOTREADYCOPYTOCLIP) is always 0, so the not-ready case can only be recognised by
    ''' comparing the whole value with 0.
    ''' </summary>
    Public Const SCCVW_NOTREADYCOPYTOCLIP As Long = 0
    Public Const SCCVW_CANCOPYTOCLIP As Long = 1
    Public Const SCCVW_CANCUTTOCLIP As Long = 2
    Public Const SCCVW_CANPASTEFROMCLIP As Long = 4
    ''' <summary>
    ''' The three clipboard subformats are exclusive choices numbered 0 to 2, with TABLE as the zero
    ''' value that an unset Long selects.
    ''' </summary>
    Public Const SCCVW_CLIPSUBFORMAT_TABLE As Long = 0
    Public Const SCCVW_CLIPSUBFORMAT_OPTIMIZEDTABS As Long = 1
    Public Const SCCVW_CLIPSUBFORMAT_TABS As Long = 2
    ''' <summary>
    ''' The database fit modes 0 to 3 use the same numbers in the same order as the first four
    ''' SCCVW_SSPRINTFITMODE values, so the two groups line up one for one up to 3. Only the
    ''' spreadsheet group goes on to 4 and 5.
    ''' </summary>
    Public Const SCCVW_DBPRINTFITMODE_NOMAP As Long = 0
    Public Const SCCVW_DBPRINTFITMODE_FITTOPAGE As Long = 1
    Public Const SCCVW_DBPRINTFITMODE_FITTOWIDTH As Long = 2
    Public Const SCCVW_DBPRINTFITMODE_FITTOHEIGHT As Long = 3
    ''' <summary>
    ''' CS_SYSTEMDEFAULT is the only character set value equal to 0, so a character set variable
    ''' that was never assigned selects it.
    ''' </summary>
    Public Const CS_SYSTEMDEFAULT As Long = 0
    ''' <summary>
    ''' The three Unicode character set values are consecutive, 347078656 to 347078658. CS_UTF8 and
    ''' CS_UTF7 form another consecutive pair, 720907 and 720908. Outside such visible runs, pass
    ''' each value unchanged and do not derive one character set number from another.
    ''' </summary>
    Public Const CS_UNICODE As Long = 347078656
    Public Const CS_BIGENDIAN_UNICODE As Long = 347078657
    Public Const CS_LITTLEENDIAN_UNICODE As Long = 347078658
    Public Const CS_UTF8 As Long = 720907
    Public Const CS_UTF7 As Long = 720908
    Public Const CS_ASCII As Long = 268435712
    ''' <summary>
    ''' These eight values are not declared in numeric order. CS_UNIX_CHINESE_TRAD1 (251854848) is
    ''' the smallest and CS_UNIX_JAPANESE_EUC (252510208) the largest, so sorting these names by
    ''' value gives a different order from the one written here.
    ''' </summary>
    Public Const CS_UNIX_JAPANESE As Long = 252444672
    Public Const CS_UNIX_JAPANESE_EUC As Long = 252510208
    Public Const CS_UNIX_CHINESE_TRAD1 As Long = 251854848
    Public Const CS_UNIX_CHINESE_EUC_TRAD1 As Long = 252116992
    Public Const CS_UNIX_CHINESE_TRAD2 As Long = 251920384
    Public Const CS_UNIX_CHINESE_EUC_TRAD2 As Long = 252182528
    Public Const CS_UNIX_KOREAN As Long = 252051456
    Public Const CS_UNIX_CHINESE_SIMPLE As Long = 251985920
    ''' <summary>
    ''' In the EBCDIC run, the values rise with the number in the name, from 1076166912 for
    ''' CS_EBCDIC_37 to 1140982016 for CS_EBCDIC_1026. The latter is the largest value in the whole
    ''' module. The steps between neighbours are uneven, so no entry can be computed from the one
    ''' before it.
    ''' </summary>
    Public Const CS_EBCDIC_37 As Long = 1076166912
    Public Const CS_EBCDIC_273 As Long = 1091633408
    Public Const CS_EBCDIC_274 As Long = 1091698944
    Public Const CS_EBCDIC_277 As Long = 1091895552
    Public Const CS_EBCDIC_278 As Long = 1091961088
    Public Const CS_EBCDIC_280 As Long = 1092092160
    Public Const CS_EBCDIC_282 As Long = 1092223232
    Public Const CS_EBCDIC_284 As Long = 1092354304
    Public Const CS_EBCDIC_285 As Long = 1092419840
    Public Const CS_EBCDIC_297 As Long = 1093206272
    Public Const CS_EBCDIC_500 As Long = 1106510080
    Public Const CS_EBCDIC_1026 As Long = 1140982016
    ''' <summary>
    ''' The twelve values from 297074944 to 325386496 rise with the number in their names.
    ''' CS_WINDOWS_874, declared next, continues above them, and the run keeps ascending through the
    ''' last CS_WINDOWS_ entry. A value in this stretch can therefore be checked against its
    ''' neighbours when these lines are edited.
    ''' </summary>
    Public Const CS_DOS_437 As Long = 297074944
    Public Const CS_DOS_737 As Long = 316735744
    Public Const CS_DOS_850 As Long = 324141312
    Public Const CS_DOS_852 As Long = 324272384
    Public Const CS_DOS_855 As Long = 324468992
    Public Const CS_DOS_857 As Long = 324600064
    Public Const CS_DOS_860 As Long = 324796672
    Public Const CS_DOS_861 As Long = 324862208
    Public Const CS_DOS_863 As Long = 324993280
    Public Const CS_DOS_865 As Long = 325124352
    Public Const CS_DOS_866 As Long = 325189888
    Public Const CS_DOS_869 As Long = 325386496
    Public Const CS_WINDOWS_874 As Long = 325714176
    Public Const CS_WINDOWS_932 As Long = 329515008
    Public Const CS_WINDOWS_936 As Long = 329777152
    Public Const CS_WINDOWS_949 As Long = 330629120
    Public Const CS_WINDOWS_950 As Long = 330694656
    ''' <summary>
    ''' From CS_WINDOWS_1250 onward, each step is exactly 65536, so CS_WINDOWS_125k = 350355712 + k
    ''' * 65536 for k from 0 to 7. For example, k = 3 gives 350355712 + 196608 = 350552320, which is
    ''' CS_WINDOWS_1253. No constant is defined beyond 1257, so the formula holds only up to k = 7.
    ''' </summary>
    Public Const CS_WINDOWS_1250 As Long = 350355712
    Public Const CS_WINDOWS_1251 As Long = 350421248
    Public Const CS_WINDOWS_1252 As Long = 350486784
    Public Const CS_WINDOWS_1253 As Long = 350552320
    Public Const CS_WINDOWS_1254 As Long = 350617856
    Public Const CS_WINDOWS_1255 As Long = 350683392
    Public Const CS_WINDOWS_1256 As Long = 350748928
    Public Const CS_WINDOWS_1257 As Long = 350814464
    ''' <summary>
    ''' Each CS_ISO8859_n value is 524544 + n; for example, CS_ISO8859_5 = 524544 + 5 = 524549. Only
    ''' parts 1 to 9 are named, so 524554 and above have no name in this module.
    ''' </summary>
    Public Const CS_ISO8859_1 As Long = 524545
    Public Const CS_ISO8859_2 As Long = 524546
    Public Const CS_ISO8859_3 As Long = 524547
    Public Const CS_ISO8859_4 As Long = 524548
    Public Const CS_ISO8859_5 As Long = 524549
    Public Const CS_ISO8859_6 As Long = 524550
    Public Const CS_ISO8859_7 As Long = 524551
    Public Const CS_ISO8859_8 As Long = 524552
    Public Const CS_ISO8859_9 As Long = 524553
    ''' <summary>
    ''' These eleven values, from -2147483392 up to -2146762752, are the only negative character set
    ''' identifiers. Code that treats a character set as a positive number, or tests it with &gt; 0,
    ''' puts every one of them on the wrong side of the test. Steps between neighbours are mostly
    ''' 65536 but not always: CS_MAC_HEBREW is 131072 above CS_MAC_CE, and CS_MAC_JAPANESE only
    ''' 65280 above CS_MAC_ARABIC. These values have to be looked up by name, not computed.
    ''' </summary>
    Public Const CS_MAC_ROMAN As Long = -2147483392
    Public Const CS_MAC_CROATIAN As Long = -2147417856
    Public Const CS_MAC_ROMANIAN As Long = -2147352320
    Public Const CS_MAC_TURKISH As Long = -2147286784
    Public Const CS_MAC_ICELANDIC As Long = -2147221248
    Public Const CS_MAC_CYRILLIC As Long = -2147155712
    Public Const CS_MAC_GREEK As Long = -2147090176
    Public Const CS_MAC_CE As Long = -2147024640
    Public Const CS_MAC_HEBREW As Long = -2146893568
    Public Const CS_MAC_ARABIC As Long = -2146828032
    Public Const CS_MAC_JAPANESE As Long = -2146762752
    Public Const CS_HPROMAN8 As Long = 538575104
    ''' <summary>
    ''' The three BIDI values (786689 to 786691) are consecutive, and so are the two that follow
    ''' them (655617 and 655618). Neither run continues any other character set group by value.
    ''' </summary>
    Public Const CS_BIDI_OLDCODE As Long = 786689
    Public Const CS_BIDI_PC8 As Long = 786690
    Public Const CS_BIDI_E0 As Long = 786691
    Public Const CS_RUSSIAN_KOI8 As Long = 655617
    Public Const CS_JAPANESE_X0201 As Long = 655618
    ''' <summary>
    ''' The dialog flags are distinct powers of two and are combined with Or into one value. For
    ''' example, SCCVW_DIALOG_NOHELP Or SCCVW_DIALOG_NOMORE Or SCCVW_DIALOG_NOADDPRINTTOMENU = 1 + 2
    ''' + 32 = 35. The bit with value 4 has no name here. All eleven flags together sum to 4091, so
    ''' any combination of the named flags lies between 0 and 4091.
    ''' </summary>
    Public Const SCCVW_DIALOG_NOADDOPTIONSTOMENU As Long = 8
    Public Const SCCVW_DIALOG_NOADDDISPLAYTOMENU As Long = 16
    Public Const SCCVW_DIALOG_NOADDDOPRINTTOMENU As Long = 128
    Public Const SCCVW_DIALOG_NOADDFONTZOOMTOMENU As Long = 512
    Public Const SCCVW_DIALOG_NOADDPRINTTOMENU As Long = 32
    Public Const SCCVW_DIALOG_NOADDCLIPBOARDTOMENU As Long = 64
    Public Const SCCVW_DIALOG_NOADDDOCOPYTOMENU As Long = 256
    Public Const SCCVW_DIALOG_NOADDSHOWFULLSCREEN As Long = 1024
    Public Const SCCVW_DIALOG_NOHELP As Long = 1
    Public Const SCCVW_DIALOG_NOMORE As Long = 2
    Public Const SCCVW_DIALOG_NOADDHIDDENCELLSTOMENU As Long = 2048

    '********************************************************************
    ' SCC Type constants
    '********************************************************************
    Public Const SCCVWTYPE_NONE As Long = 1
    ''' <summary>
    ''' View types run from 1 through 9, with NONE at 1 rather than 0. No view type name has the
    ''' value 0, so a Long that was never assigned matches none of them.
    ''' </summary>
    Public Const SCCVWTYPE_UNKNOWN As Long = 2
    Public Const SCCVWTYPE_WP As Long = 3
    Public Const SCCVWTYPE_SS As Long = 4
    Public Const SCCVWTYPE_DB As Long = 5
    Public Const SCCVWTYPE_HEX As Long = 6
    Public Const SCCVWTYPE_IMAGE As Long = 7
    Public Const SCCVWTYPE_ARCHIVE As Long = 8
    Public Const SCCVWTYPE_VECTOR As Long = 9
    ''' <summary>
    ''' The memory modes are numbered in size order, SMALLEST = 1 up to LARGEST = 5, so numeric
    ''' comparison follows the names. A mode m with m &gt;= SCCDOCUMENTMEMORYMODE_MEDIUM covers
    ''' MEDIUM, LARGE and LARGEST.
    ''' </summary>
    Public Const SCCDOCUMENTMEMORYMODE_SMALLEST As Long = 1
    Public Const SCCDOCUMENTMEMORYMODE_SMALL As Long = 2
    Public Const SCCDOCUMENTMEMORYMODE_MEDIUM As Long = 3
    Public Const SCCDOCUMENTMEMORYMODE_LARGE As Long = 4
    Public Const SCCDOCUMENTMEMORYMODE_LARGEST As Long = 5

    '********************************************************************
    ' Error constants for OIXBailOutGetInfo
    '********************************************************************
    Public Const SCCVW_BAILOUT_BADFILE As Long = 65572
    ''' <summary>
    ''' Most bailout codes fill 65568 to 65587, with SCCVW_BAILOUT_MEMORY the lowest and 65577
    ''' unnamed. SCCVW_BAILOUT_BADCREDENTIALS (65592) and SCCVW_BAILOUT_NODATATORENDER (83038) lie
    ''' outside that band, so a range test such as 65568 &lt;= code &lt;= 65587 misses both.
    ''' Matching the codes by name with Select Case avoids that. The names are in alphabetical order
    ''' except BADCREDENTIALS, which comes last.
    ''' </summary>
    Public Const SCCVW_BAILOUT_DIVIDEBYZERO As Long = 65582
    Public Const SCCVW_BAILOUT_EMPTYFILE As Long = 65576
    Public Const SCCVW_BAILOUT_FILECHANGED As Long = 65580
    Public Const SCCVW_BAILOUT_FILEOPENFAILED As Long = 65570
    Public Const SCCVW_BAILOUT_FILTERTIMEOUT As Long = 65587
    Public Const SCCVW_BAILOUT_GPFAULT As Long = 65581
    Public Const SCCVW_BAILOUT_MEMORY As Long = 65568
    Public Const SCCVW_BAILOUT_MISSINGELEMENT As Long = 65571
    Public Const SCCVW_BAILOUT_NODATATORENDER As Long = 83038
    Public Const SCCVW_BAILOUT_NOENGINE As Long = 65585
    Public Const SCCVW_BAILOUT_NOFILTER As Long = 65578
    Public Const SCCVW_BAILOUT_NOSUPPORTEDFILE As Long = 65583
    Public Const SCCVW_BAILOUT_OTHEREXCEPTION As Long = 65584
    Public Const SCCVW_BAILOUT_PROTECTEDFILE As Long = 65573
    Public Const SCCVW_BAILOUT_STREAMBAIL As Long = 65569
    Public Const SCCVW_BAILOUT_SUPFILEOPENFAILS As Long = 65574
    Public Const SCCVW_BAILOUT_UNKNOWN As Long = 65575
    Public Const SCCVW_BAILOUT_UNKNOWNNOTVIEWED As Long = 65586
    Public Const SCCVW_BAILOUT_WRITEERROR As Long = 65579
    Public Const SCCVW_BAILOUT_BADCREDENTIALS As Long = 65592
    ''' <summary>
    ''' These four values are single bits (1, 2, 4, 8) combined with Or. For example, OIX_ENABLEJPG
    ''' Or OIX_IGNOREPASSWORD = 5, and 5 And OIX_ENABLELZW = 0 shows that the LZW bit is clear in
    ''' that value.
    ''' </summary>
    Public Const OIX_ENABLEJPG As Long = 1
    Public Const OIX_ENABLELZW As Long = 2
    Public Const OIX_IGNOREPASSWORD As Long = 4
    Public Const OIX_FILTER_REORDERED_BIDI As Long = 8
    ''' <summary>
    ''' SCCOPT_FLAGS_ISODATETIMES occupies the lowest bit, so it is set with Or and cleared with And
    ''' Not, which leaves any other bits in the same value untouched.
    ''' </summary>
    Public Const SCCOPT_FLAGS_ISODATETIMES As Long = 1

    '********************************************************************
    ' HTML Conditional comments bit flag values
    '********************************************************************
    Public Const HTML_COND_COMMENT_NONE As Long = 0
    ''' <summary>
    ''' IE5 through IE9 are the bits 1, 2, 4, 8 and 16 and may be combined; for example, IE7 Or IE8
    ''' = 12. HTML_COND_COMMENT_ALL is 65535, which has all sixteen low bits set, so it contains
    ''' every named bit plus eleven unnamed ones above 16. HTML_COND_COMMENT_NONE is 0 and can only
    ''' be recognised by equality, since any value And 0 yields 0.
    ''' </summary>
    Public Const HTML_COND_COMMENT_IE5 As Long = 1
    Public Const HTML_COND_COMMENT_IE6 As Long = 2
    Public Const HTML_COND_COMMENT_IE7 As Long = 4
    Public Const HTML_COND_COMMENT_IE8 As Long = 8
    Public Const HTML_COND_COMMENT_IE9 As Long = 16
    Public Const HTML_COND_COMMENT_ALL As Long = 65535
    ''' <summary>
    ''' SCCVW_ENGLISHUNITS and SCCVW_12HOURTIME are independent bits, 1 and 2, so both together make
    ''' 3. Each is tested separately with And.
    ''' </summary>
    Public Const SCCVW_ENGLISHUNITS As Long = 1
    Public Const SCCVW_12HOURTIME As Long = 2
    ''' <summary>
    ''' SCCVW_REORDER_NOVALUE is 0, so a reorder setting left at the Long default reads as NOVALUE,
    ''' not as SCCVW_REORDER_NONE, which is 1. The two are different values and are not
    ''' interchangeable.
    ''' </summary>
    Public Const SCCVW_REORDER_NOVALUE As Long = 0
    Public Const SCCVW_REORDER_NONE As Long = 1
    Public Const SCCVW_REORDER_UNICODE As Long = 2
    Public Const SCCVW_REORDER_FULL As Long = 4
    ''' <summary>
    ''' These reorder values are 0, 2 and 3, with 1 unused. They do not line up with the
    ''' SCCVW_REORDER_ numbers: there 2 is UNICODE, while here 2 is LTOR.
    ''' </summary>
    Public Const SCCUT_REORDER_UNICODE_OFF As Long = 0
    Public Const SCCUT_REORDER_UNICODE_LTOR As Long = 2
    Public Const SCCUT_REORDER_UNICODE_RTOL As Long = 3
    ''' <summary>
    ''' ACROSS is 0, so a print direction variable that was never assigned selects ACROSS.
    ''' </summary>
    Public Const SCCVW_SSPRINTDIRECTION_ACROSS As Long = 0
    Public Const SCCVW_SSPRINTDIRECTION_DOWN As Long = 1
    ''' <summary>
    ''' Spreadsheet fit modes are exclusive choices numbered 0 to 5, not bits, and must not be
    ''' combined with Or. For example, FITTOWIDTH (2) Or FITTOHEIGHT (3) gives 3, which is simply
    ''' FITTOHEIGHT.
    ''' </summary>
    Public Const SCCVW_SSPRINTFITMODE_NOMAP As Long = 0
    Public Const SCCVW_SSPRINTFITMODE_FITTOPAGE As Long = 1
    Public Const SCCVW_SSPRINTFITMODE_FITTOWIDTH As Long = 2
    Public Const SCCVW_SSPRINTFITMODE_FITTOHEIGHT As Long = 3
    Public Const SCCVW_SSPRINTFITMODE_SCALE As Long = 4
    Public Const SCCVW_SSPRINTFITMODE_FITTOPAGES As Long = 5
    Public Const SCC_TIMEZONE_USENATIVE As Long = 61440
    ''' <summary>
    ''' The clipboard formats are single bits (1, 2, 128, 256, 512, 1024, 65536) and can be joined
    ''' with Or. For example, TEXT Or RTF Or UNICODE = 1 + 2 + 65536 = 65539. They are not declared
    ''' in numeric order: WINPALETTE (512) comes after WINMETAFILE (1024).
    ''' </summary>
    Public Const SCCVW_CLIPFORMAT_TEXT As Long = 1
    Public Const SCCVW_CLIPFORMAT_RTF As Long = 2
    Public Const SCCVW_CLIPFORMAT_UNICODE As Long = 65536
    Public Const SCCVW_CLIPFORMAT_WINBITMAP As Long = 128
    Public Const SCCVW_CLIPFORMAT_WINDIB As Long = 256
    Public Const SCCVW_CLIPFORMAT_WINMETAFILE As Long = 1024
    Public Const SCCVW_CLIPFORMAT_WINPALETTE As Long = 512
    ''' <summary>
    ''' For e-mail headers, ALL is 0, STANDARD 1, NONE 2 and CUSTOM 3, so the numeric order differs
    ''' from the order written here. An unset Long selects ALL, not NONE.
    ''' </summary>
    Public Const SCCUT_WP_EMAILHEADERSTANDARD As Long = 1
    Public Const SCCUT_WP_EMAILHEADERALL As Long = 0
    Public Const SCCUT_WP_EMAILHEADERNONE As Long = 2
    Public Const SCCUT_WP_EMAILHEADERCUSTOM As Long = 3
    ''' <summary>
    ''' The MIME header values reuse 0 for ALL and 1 for STANDARD, matching the e-mail header
    ''' numbers. The e-mail values 2 (NONE) and 3 (CUSTOM) have no MIME name.
    ''' </summary>
    Public Const SCCUT_WP_MIMEHEADERSTANDARD As Long = 1
    Public Const SCCUT_WP_MIMEHEADERALL As Long = 0
    ''' <summary>
    ''' What-to-print choices start at 1, so there is no 0, and a Long that was never assigned
    ''' matches none of the four.
    ''' </summary>
    Public Const SCCVW_PRINT_ALLPAGES As Long = 1
    Public Const SCCVW_PRINT_SELECTION As Long = 2
    Public Const SCCVW_PRINT_PAGERANGE As Long = 3
    Public Const SCCVW_PRINT_CURSECTION As Long = 4
    Public Const SCCVW_WPMODE_DRAFT As Long = 1
    Public Const SCCVW_WPMODE_NORMAL As Long = 2
    Public Const SCCVW_WPMODE_PREVIEW As Long = 3
    ''' <summary>
    ''' The event masks are the bits 1, 2, 4, 8 and 32, with 16 unnamed. A mask that wants both
    ''' left-click kinds is SINGLECLICK Or DOUBLECLICK = 3. A mask of 44 (4 + 8 + 32) holds both
    ''' transitions and the right click, but 44 And 1 and 44 And 2 are both 0, so it holds no left
    ''' clicks.
    ''' </summary>
    Public Const SCCVW_EVENTSINGLECLICK As Long = 1
    Public Const SCCVW_EVENTDOUBLECLICK As Long = 2
    Public Const SCCVW_EVENTTRANSITIONINTO As Long = 4
    Public Const SCCVW_EVENTTRANSITIONOUTOF As Long = 8
    Public Const SCCVW_EVENTSINGLERIGHTCLICK As Long = 32
    ''' <summary>
    ''' The OIX_B and OIX_F colour groups use identical numbers: DEFAULT is 0, and the sixteen named
    ''' colours run 1 to 16 in the same order, so OIX_BRED and OIX_FRED are both 10. The letter
    ''' after OIX_ is the only difference, so a value from one group placed where the other is
    ''' expected cannot be detected from the number.
    ''' </summary>
    Public Const OIX_BDEFAULT As Long = 0
    Public Const OIX_BBLACK As Long = 1
    Public Const OIX_BDARKRED As Long = 2
    Public Const OIX_BDARKGREEN As Long = 3
    Public Const OIX_BDARKYELLOW As Long = 4
    Public Const OIX_BDARKBLUE As Long = 5
    Public Const OIX_BDARKMAGENTA As Long = 6
    Public Const OIX_BDARKCYAN As Long = 7
    Public Const OIX_BLIGHTGRAY As Long = 8
    Public Const OIX_BGRAY As Long = 9
    Public Const OIX_BRED As Long = 10
    Public Const OIX_BGREEN As Long = 11
    Public Const OIX_BYELLOW As Long = 12
    Public Const OIX_BBLUE As Long = 13
    Public Const OIX_BMAGENTA As Long = 14
    Public Const OIX_BCYAN As Long = 15
    Public Const OIX_BWHITE As Long = 16
    Public Const OIX_FDEFAULT As Long = 0
    Public Const OIX_FBLACK As Long = 1
    Public Const OIX_FDARKRED As Long = 2
    Public Const OIX_FDARKGREEN As Long = 3
    Public Const OIX_FDARKYELLOW As Long = 4
    Public Const OIX_FDARKBLUE As Long = 5
    Public Const OIX_FDARKMAGENTA As Long = 6
    Public Const OIX_FDARKCYAN As Long = 7
    Public Const OIX_FLIGHTGRAY As Long = 8
    Public Const OIX_FGRAY As Long = 9
    Public Const OIX_FRED As Long = 10
    Public Const OIX_FGREEN As Long = 11
    Public Const OIX_FYELLOW As Long = 12
    Public Const OIX_FBLUE As Long = 13
    Public Const OIX_FMAGENTA As Long = 14
    Public Const OIX_FCYAN As Long = 15
    Public Const OIX_FWHITE As Long = 16
    Public Const SCCVW_ARCHIVE_SAVESELECTION As Long = 1
    Public Const SCCVW_ARCHIVE_SAVEALL As Long = 2
    ''' <summary>
    ''' The clear-annotation values start at 1, whereas the OIX_ANNOTATION_ kinds start at 0.
    ''' Passing OIX_ANNOTATION_MASK (1) where a clear mode is expected therefore selects
    ''' OIX_CLEARANNO_ALL, and OIX_ANNOTATION_ALL (0) matches no clear mode at all.
    ''' </summary>
    Public Const OIX_CLEARANNO_ALL As Long = 1
    Public Const OIX_CLEARANNO_MASK As Long = 2
    Public Const OIX_CLEARANNO_ABSOLUTE As Long = 3
    ''' <summary>
    ''' TOP, MIDDLE and BOTTOM are 1, 2 and 4 rather than 1, 2, 3. A combined value such as 3
    ''' matches none of the three names.
    ''' </summary>
    Public Const SCCVW_DISPLAYNEARTOP As Long = 1
    Public Const SCCVW_DISPLAYNEARMIDDLE As Long = 2
    Public Const SCCVW_DISPLAYNEARBOTTOM As Long = 4
    ''' <summary>
    ''' These four flags are single bits that combine with Or; for example, RETURNPALETTE Or
    ''' IGNOREBACKGROUND = 5, and 5 And SCCVW_DPFLAG_NOTMETAFILE = 0.
    ''' </summary>
    Public Const SCCVW_DPFLAG_RETURNPALETTE As Long = 1
    Public Const SCCVW_DPFLAG_NOTMETAFILE As Long = 2
    Public Const SCCVW_DPFLAG_IGNOREBACKGROUND As Long = 4
    Public Const SCCVW_DPFLAG_DETERMINEOUTPUTTYPE As Long = 8

    '********************************************************************
    ' MAIL HEADERS
    '********************************************************************
    Public Const SCCCA_MAIL_CC As Long = 79467
    ''' <summary>
    ''' The mail attribute identifiers form one unbroken run from 79467 (SCCCA_MAIL_CC) to 79656
    ''' (SCCCA_MAIL_UNKNOWN), so within this module a value v belongs to this group exactly when
    ''' 79467 &lt;= v &lt;= 79656. Each name is one above the previous one except at the end of the
    ''' run. There, SCCCA_MAIL_UNKNOWN is written before the three entries 79653 to 79655, but it is
    ''' still the highest value.
    ''' </summary>
    Public Const SCCCA_MAIL_BCC As Long = 79468
    Public Const SCCCA_MAIL_SUBJECT As Long = 79469
    Public Const SCCCA_MAIL_MSGFLAG As Long = 79470
    Public Const SCCCA_MAIL_FLAGSTS As Long = 79471
    Public Const SCCCA_MAIL_EXPIRES As Long = 79472
    Public Const SCCCA_MAIL_CATEGORIES As Long = 79473
    Public Const SCCCA_MAIL_IMPORTANCE As Long = 79474
    Public Const SCCCA_MAIL_SENSITIVITY As Long = 79475
    Public Const SCCCA_MAIL_LOCATION As Long = 79476
    Public Const SCCCA_MAIL_FULLNAME As Long = 79477
    Public Const SCCCA_MAIL_JOBTITLE As Long = 79478
    Public Const SCCCA_MAIL_COMPANY As Long = 79479
    Public Const SCCCA_MAIL_EMAIL As Long = 79480
    Public Const SCCCA_MAIL_WEBPAGE As Long = 79481
    Public Const SCCCA_MAIL_WORKPHONE As Long = 79482
    Public Const SCCCA_MAIL_HOMEPHONE As Long = 79483
    Public Const SCCCA_MAIL_FROM As Long = 79484
    Public Const SCCCA_MAIL_ATTACHMENT As Long = 79485
    Public Const SCCCA_MAIL_RTFBODY As Long = 79486
    Public Const SCCCA_MAIL_RECEIVED As Long = 79487
    Public Const SCCCA_MAIL_SIZE As Long = 79488
    Public Const SCCCA_MAIL_LASTMODIFIED As Long = 79489
    Public Const SCCCA_MAIL_NEWSGROUPS As Long = 79490
    Public Const SCCCA_MAIL_SUBMITTIME As Long = 79491
    Public Const SCCCA_MAIL_CCME As Long = 79492
    Public Const SCCCA_MAIL_ALTERNATE_RECIPIENT_ALLOWED As Long = 79493
    Public Const SCCCA_MAIL_CLIENT_SUBMIT_TIME As Long = 79494
    Public Const SCCCA_MAIL_CREATION_TIME As Long = 79495
    Public Const SCCCA_MAIL_CONVERSATION_INDEX As Long = 79496
    Public Const SCCCA_MAIL_CONVERSATION_TOPIC As Long = 79497
    Public Const SCCCA_MAIL_MESSAGE_SUBMISSION_ID As Long = 79498
    Public Const SCCCA_MAIL_MESSAGE_CLASS As Long = 79499
    Public Const SCCCA_MAIL_ORIGINATOR_DELIVERY_REPORT_REQUESTED As Long = 79500
    Public Const SCCCA_MAIL_READ_RECEIPT_REQUESTED As Long = 79501
    Public Const SCCCA_MAIL_RCVD_REPRESENTING_ADDRTYPE As Long = 79502
    Public Const SCCCA_MAIL_RCVD_REPRESENTING_EMAIL_ADDRESS As Long = 79503
    Public Const SCCCA_MAIL_RCVD_REPRESENTING_ENTRYID As Long = 79504
    Public Const SCCCA_MAIL_RCVD_REPRESENTING_NAME As Long = 79505
    Public Const SCCCA_MAIL_RCVD_REPRESENTING_SEARCH_KEY As Long = 79506
    Public Const SCCCA_MAIL_RECEIVED_BY_ADDRTYPE As Long = 79507
    Public Const SCCCA_MAIL_RECEIVED_BY_EMAIL_ADDRESS As Long = 79508
    Public Const SCCCA_MAIL_RECEIVED_BY_ENTRYID As Long = 79509
    Public Const SCCCA_MAIL_RECEIVED_BY_NAME As Long = 79510
    Public Const SCCCA_MAIL_RECEIVED_BY_SEARCH_KEY As Long = 79511
    Public Const SCCCA_MAIL_RTF_IN_SYNC As Long = 79512
    Public Const SCCCA_MAIL_RTF_SYNC_BODY_COUNT As Long = 79513
    Public Const SCCCA_MAIL_RTF_SYNC_BODY_CRC As Long = 79514
    Public Const SCCCA_MAIL_RTF_SYNC_BODY_TAG As Long = 79515
    Public Const SCCCA_MAIL_RTF_SYNC_PREFIX_COUNT As Long = 79516
    Public Const SCCCA_MAIL_RTF_SYNC_TRAILING_COUNT As Long = 79517
    Public Const SCCCA_MAIL_SEARCH_KEY As Long = 79518
    Public Const SCCCA_MAIL_SENDER_ADDRTYPE As Long = 79519
    Public Const SCCCA_MAIL_SENDER_EMAIL_ADDRESS As Long = 79520
    Public Const SCCCA_MAIL_SENDER_ENTRYID As Long = 79521
    Public Const SCCCA_MAIL_SENDER_NAME As Long = 79522
    Public Const SCCCA_MAIL_SENDER_SEARCH_KEY As Long = 79523
    Public Const SCCCA_MAIL_SENT_REPRESENTING_ADDRTYPE As Long = 79524
    Public Const SCCCA_MAIL_SENT_REPRESENTING_EMAIL_ADDRESS As Long = 79525
    Public Const SCCCA_MAIL_SENT_REPRESENTING_ENTRYID As Long = 79526
    Public Const SCCCA_MAIL_SENT_REPRESENTING_SEARCH_KEY As Long = 79527
    Public Const SCCCA_MAIL_TRANSPORT_MESSAGE_HEADERS As Long = 79528
    Public Const SCCCA_MAIL_PRIORITY As Long = 79529
    Public Const SCCCA_MAIL_AUTO_FORWARDED As Long = 79530
    Public Const SCCCA_MAIL_DEFERRED_DELIVERY_TIME As Long = 79531
    Public Const SCCCA_MAIL_EXPIRY_TIME As Long = 79532
    Public Const SCCCA_MAIL_LATEST_DELIVERY_TIME As Long = 79533
    Public Const SCCCA_MAIL_RECIPIENT_REASSIGNMENT_PROHIBITED As Long = 79534
    Public Const SCCCA_MAIL_REPLY_TIME As Long = 79535
    Public Const SCCCA_MAIL_REPORT_TAG As Long = 79536
    Public Const SCCCA_MAIL_RESPONSE_REQUESTED As Long = 79537
    Public Const SCCCA_MAIL_REPLY_REQUESTED As Long = 79538
    Public Const SCCCA_MAIL_DELETE_AFTER_SUBMIT As Long = 79539
    Public Const SCCCA_MAIL_MESSAGE_LOCALE_ID As Long = 79540
    Public Const SCCCA_MAIL_CREATOR_NAME As Long = 79541
    Public Const SCCCA_MAIL_CREATOR_ENTRYID As Long = 79542
    Public Const SCCCA_MAIL_LAST_MODIFIER_NAME As Long = 79543
    Public Const SCCCA_MAIL_LAST_MODIFIER_ENTRYID As Long = 79544
    Public Const SCCCA_MAIL_INTERNET_ARTICLE_NUMBER As Long = 79545
    Public Const SCCCA_MAIL_NT_SECURITY_DESCRIPTOR As Long = 79546
    Public Const SCCCA_MAIL_TRUST_SENDER As Long = 79547
    Public Const SCCCA_MAIL_INTERNET_MESSAGE_ID As Long = 79548
    Public Const SCCCA_MAIL_ATTR_HIDDEN As Long = 79549
    Public Const SCCCA_MAIL_ATTR_SYSTEM As Long = 79550
    Public Const SCCCA_MAIL_ATTR_READONLY As Long = 79551
    Public Const SCCCA_MAIL_INTERNET_CPID As Long = 79552
    Public Const SCCCA_MAIL_MESSAGE_CODEPAGE As Long = 79553
    Public Const SCCCA_MAIL_SENDER_FLAGS As Long = 79554
    Public Const SCCCA_MAIL_SENT_REPRESENTING_FLAGS As Long = 79555
    Public Const SCCCA_MAIL_RCVD_BY_FLAGS As Long = 79556
    Public Const SCCCA_MAIL_RCVD_REPRESENTING_FLAGS As Long = 79557
    Public Const SCCCA_MAIL_INET_MAIL_OVERRIDE_FORMAT As Long = 79558
    Public Const SCCCA_MAIL_MSG_EDITOR_FORMAT As Long = 79559
    Public Const SCCCA_MAIL_PROFILE_CONNECT_FLAGS As Long = 79560
    Public Const SCCCA_MAIL_SENT_REPRESENTING_NAME As Long = 79561
    Public Const SCCCA_MAIL_ENTRYID As Long = 79562
    Public Const SCCCA_MAIL_NORMALIZED_SUBJECT As Long = 79563
    Public Const SCCCA_MAIL_ATTENDEES As Long = 79564
    Public Const SCCCA_MAIL_REQATTENDEE As Long = 79565
    Public Const SCCCA_MAIL_OPTATTENDEE As Long = 79566
    Public Const SCCCA_MAIL_FILEAS As Long = 79567
    Public Const SCCCA_MAIL_DISPLAYAS As Long = 79568
    Public Const SCCCA_MAIL_TITLE As Long = 79569
    Public Const SCCCA_MAIL_SUFFIX As Long = 79570
    Public Const SCCCA_MAIL_NICKNAME As Long = 79571
    Public Const SCCCA_MAIL_PROFESSION As Long = 79572
    Public Const SCCCA_MAIL_DEPARTMENT As Long = 79573
    Public Const SCCCA_MAIL_OFFICE As Long = 79574
    Public Const SCCCA_MAIL_ANNIVERSARY As Long = 79575
    Public Const SCCCA_MAIL_BIRTHDATE As Long = 79576
    Public Const SCCCA_MAIL_ASSISTANTSNAME As Long = 79577
    Public Const SCCCA_MAIL_SPOUSESNAME As Long = 79578
    Public Const SCCCA_MAIL_MANAGERSNAME As Long = 79579
    Public Const SCCCA_MAIL_BUSINESSADDRESS As Long = 79580
    Public Const SCCCA_MAIL_BUSINESSPHONE As Long = 79581
    Public Const SCCCA_MAIL_HOMEADDRESS As Long = 79582
    Public Const SCCCA_MAIL_OTHERADDRESS As Long = 79583
    Public Const SCCCA_MAIL_MOBILEPHONE As Long = 79584
    Public Const SCCCA_MAIL_BUSINESSFAX As Long = 79585
    Public Const SCCCA_MAIL_IMADDRESS As Long = 79586
    Public Const SCCCA_MAIL_INTERNETFREEBUSYADDR As Long = 79587
    Public Const SCCCA_MAIL_REMINDERTOPIC As Long = 79588
    Public Const SCCCA_MAIL_CONTACTS As Long = 79589
    Public Const SCCCA_MAIL_CALLBACKPHONE As Long = 79590
    ''' <summary>
    ''' SCCCA_MAIL_FIRST is 79591, in the middle of the run, not its lower bound. The lowest mail
    ''' identifier is SCCCA_MAIL_CC at 79467.
    ''' </summary>
    Public Const SCCCA_MAIL_FIRST As Long = 79591
    Public Const SCCCA_MAIL_FAMILY As Long = 79592
    Public Const SCCCA_MAIL_TELENUMBER As Long = 79593
    ''' <summary>
    ''' Numbered variants are not kept next to their base names. BUSINESSPHONE2 (79594) is far from
    ''' BUSINESSPHONE (79581), and HOMEPHONE2 (79604) is far from HOMEPHONE (79483), so no fixed
    ''' offset links a name to its variant.
    ''' </summary>
    Public Const SCCCA_MAIL_BUSINESSPHONE2 As Long = 79594
    Public Const SCCCA_MAIL_RADIOPHONE As Long = 79595
    Public Const SCCCA_MAIL_CARPHONE As Long = 79596
    Public Const SCCCA_MAIL_OTHERPHONE As Long = 79597
    Public Const SCCCA_MAIL_PAGERPHONE As Long = 79598
    Public Const SCCCA_MAIL_OTHERFAX As Long = 79599
    Public Const SCCCA_MAIL_HOMEFAX As Long = 79600
    Public Const SCCCA_MAIL_TELEXPHONE As Long = 79601
    Public Const SCCCA_MAIL_ISDN As Long = 79602
    Public Const SCCCA_MAIL_ASSISTANTPHONE As Long = 79603
    Public Const SCCCA_MAIL_HOMEPHONE2 As Long = 79604
    Public Const SCCCA_MAIL_MIDDLE As Long = 79605
    Public Const SCCCA_MAIL_TTYTTDPHONE As Long = 79606
    Public Const SCCCA_MAIL_GENDER As Long = 79607
    Public Const SCCCA_MAIL_PERSONALHOMEPAGE As Long = 79608
    Public Const SCCCA_MAIL_COMPANYPHONE As Long = 79609
    Public Const SCCCA_MAIL_HOMECITY As Long = 79610
    Public Const SCCCA_MAIL_HOMECOUNTRY As Long = 79611
    Public Const SCCCA_MAIL_POSTALCODE As Long = 79612
    Public Const SCCCA_MAIL_HOMESTATE As Long = 79613
    Public Const SCCCA_MAIL_HOMESTREET As Long = 79614
    Public Const SCCCA_MAIL_HOMEPOBOX As Long = 79615
    Public Const SCCCA_MAIL_OTHERCITY As Long = 79616
    Public Const SCCCA_MAIL_OTHERCOUNTRY As Long = 79617
    Public Const SCCCA_MAIL_OTHERPOSTALCODE As Long = 79618
    Public Const SCCCA_MAIL_OTHERSTATE As Long = 79619
    Public Const SCCCA_MAIL_OTHERSTREET As Long = 79620
    Public Const SCCCA_MAIL_OTHERPOBOX As Long = 79621
    Public Const SCCCA_MAIL_BUSINESSSTREET As Long = 79622
    Public Const SCCCA_MAIL_BUSINESSCITY As Long = 79623
    Public Const SCCCA_MAIL_BUSINESSSTATE As Long = 79624
    Public Const SCCCA_MAIL_BUSINESSPOSTALCODE As Long = 79625
    Public Const SCCCA_MAIL_BUSINESSCOUNTRY As Long = 79626
    Public Const SCCCA_MAIL_BUSINESSPOBOX As Long = 79627
    ''' <summary>
    ''' The second and third display-name and address pairs alternate in value: DISPLAYAS2 79628,
    ''' EMAIL2 79629, DISPLAYAS3 79630, EMAIL3 79631. The first pair, DISPLAYAS (79568) and EMAIL
    ''' (79480), lie elsewhere in the run, so the pattern does not extend back to them.
    ''' </summary>
    Public Const SCCCA_MAIL_DISPLAYAS2 As Long = 79628
    Public Const SCCCA_MAIL_EMAIL2 As Long = 79629
    Public Const SCCCA_MAIL_DISPLAYAS3 As Long = 79630
    Public Const SCCCA_MAIL_EMAIL3 As Long = 79631
    Public Const SCCCA_MAIL_DTSTART As Long = 79632
    Public Const SCCCA_MAIL_DTEND As Long = 79633
    Public Const SCCCA_MAIL_START As Long = 79634
    Public Const SCCCA_MAIL_DURATION As Long = 79635
    Public Const SCCCA_MAIL_ACCUREATTYPE1 As Long = 79636
    Public Const SCCCA_MAIL_ENTRY_TYPE As Long = 79637
    Public Const SCCCA_MAIL_STATUS As Long = 79638
    Public Const SCCCA_MAIL_PERCENT_COMPLETE As Long = 79639
    Public Const SCCCA_MAIL_START_DATE As Long = 79640
    Public Const SCCCA_MAIL_DUE_DATE As Long = 79641
    Public Const SCCCA_MAIL_COMPLETED As Long = 79642
    Public Const SCCCA_MAIL_ACTUALWORK As Long = 79643
    Public Const SCCCA_MAIL_TOTAL_WORK As Long = 79644
    Public Const SCCCA_MAIL_OWNER As Long = 79645
    Public Const SCCCA_MAIL_BILLING As Long = 79646
    Public Const SCCCA_MAIL_MILEAGE As Long = 79647
    Public Const SCCCA_MAIL_PROOF_OF_DELIVERY_REQUESTED As Long = 79648
    Public Const SCCCA_MAIL_PROOF_OF_SUBMISSION_REQUESTED As Long = 79649
    Public Const SCCCA_MAIL_IN_REPLY_TO_ID As Long = 79650
    Public Const SCCCA_MAIL_TASK_COMPLETE As Long = 79651
    Public Const SCCCA_MAIL_APPOINTMENT_DURATION As Long = 79652
    Public Const SCCCA_MAIL_UNKNOWN As Long = 79656
    Public Const SCCCA_MAIL_RECURRENCE_TYPE As Long = 79653
    Public Const SCCCA_MAIL_RECURRENCE_RANGE As Long = 79654
    Public Const SCCCA_MAIL_ORGANIZER As Long = 79655
    ''' <summary>
    ''' The non-standard header id range is inclusive: NONSTANDARD_HEADER_ID_TOP -
    ''' NONSTANDARD_HEADER_ID_BASE + 1 = 99 - 0 + 1 = 100, which equals MAX_NONSTANDARD_HEADERS. The
    ''' 100th header therefore uses id 99, and a 101st has no id. These ids also cover 1 to 99, the
    ''' same numbers as many SCCCA_ document property ids, so an id alone does not tell which group
    ''' it came from.
    ''' </summary>
    Public Const MAX_NONSTANDARD_HEADERS As Long = 100
    Public Const NONSTANDARD_HEADER_ID_BASE As Long = 0
    Public Const NONSTANDARD_HEADER_ID_TOP As Long = 99
    ''' <summary>
    ''' The mail item types are the eight bits 1 through 128, so any combination fits in one byte
    ''' and forms a filter. For example, EMAIL Or CONTACT Or TASK = 1 + 4 + 32 = 37, and 37 And
    ''' SCCUT_MAILTYPE_NOTE = 0.
    ''' </summary>
    Public Const SCCUT_MAILTYPE_EMAIL As Long = 1
    Public Const SCCUT_MAILTYPE_JOURNAL As Long = 2
    Public Const SCCUT_MAILTYPE_CONTACT As Long = 4
    Public Const SCCUT_MAILTYPE_NOTE As Long = 8
    Public Const SCCUT_MAILTYPE_APPOINTMENT As Long = 16
    Public Const SCCUT_MAILTYPE_TASK As Long = 32
    Public Const SCCUT_MAILTYPE_POST As Long = 64
    Public Const SCCUT_MAILTYPE_DISTROLIST As Long = 128
    ''' <summary>
    ''' The two page formats are exclusive choices, 1 and 2; there is no 0, so an unset value
    ''' selects neither.
    ''' </summary>
    Public Const OIX_DRAWPAGE_FORMAT_WMF As Long = 1
    Public Const OIX_DRAWPAGE_FORMAT_EMF As Long = 2
    ''' <summary>
    ''' The four find values (0 to 3) match the OIX_ANNOTATION_GOTO values one for one: FIRST 0,
    ''' LAST 1, PREV 2, NEXT 3.
    ''' </summary>
    Public Const OIX_ANNOTATE_FINDFIRST As Long = 0
    Public Const OIX_ANNOTATE_FINDLAST As Long = 1
    Public Const OIX_ANNOTATE_FINDPREV As Long = 2
    Public Const OIX_ANNOTATE_FINDNEXT As Long = 3
    ''' <summary>
    ''' The annotation kinds are plain sequential choices, 0 to 4, with ALL at 0. They are not bits,
    ''' so they are compared with = rather than And.
    ''' </summary>
    Public Const OIX_ANNOTATION_ALL As Long = 0
    Public Const OIX_ANNOTATION_MASK As Long = 1
    Public Const OIX_ANNOTATION_ABSOLUTE As Long = 2
    Public Const OIX_ANNOTATION_HYPERTAG As Long = 3
    Public Const OIX_ANNOTATION_BOOKMARKTAG As Long = 4
    ''' <summary>
    ''' Position searches are numbered 1 to 18 with no gaps and no 0. Previous/next pairs do not
    ''' keep one order: PREVLINEPOS (11) comes before NEXTLINEPOS (12), while NEXTSELECTPOS (17)
    ''' comes before PREVSELECTPOS (18). Direction therefore cannot be derived from whether a value
    ''' is odd or even.
    ''' </summary>
    Public Const SCCVW_FINDFIRSTPOS As Long = 1
    Public Const SCCVW_FINDLASTPOS As Long = 2
    Public Const SCCVW_FINDPREVPOS As Long = 3
    Public Const SCCVW_FINDNEXTPOS As Long = 4
    Public Const SCCVW_FINDANCHORSELECTPOS As Long = 5
    Public Const SCCVW_FINDENDSELECTPOS As Long = 6
    Public Const SCCVW_FINDSTARTDISPLAYPOS As Long = 7
    Public Const SCCVW_FINDENDDISPLAYPOS As Long = 8
    Public Const SCCVW_FINDSTARTLINEPOS As Long = 9
    Public Const SCCVW_FINDENDLINEPOS As Long = 10
    Public Const SCCVW_FINDPREVLINEPOS As Long = 11
    Public Const SCCVW_FINDNEXTLINEPOS As Long = 12
    Public Const SCCVW_FINDPREVWORDPOS As Long = 13
    Public Const SCCVW_FINDNEXTWORDPOS As Long = 14
    Public Const SCCVW_FINDPREVSECTION As Long = 15
    Public Const SCCVW_FINDNEXTSECTION As Long = 16
    Public Const SCCVW_FINDNEXTSELECTPOS As Long = 17
    Public Const SCCVW_FINDPREVSELECTPOS As Long = 18
    ''' <summary>
    ''' The property enumeration modes run from 0 to 4, with FIRST at 0, so a mode left unassigned
    ''' asks for the first property.
    ''' </summary>
    Public Const SCCVW_GETPROP_FIRST As Long = 0
    Public Const SCCVW_GETPROP_NEXT As Long = 1
    Public Const SCCVW_GETPROP_PREV As Long = 2
    Public Const SCCVW_GETPROP_BYID As Long = 3
    Public Const SCCVW_GETPROP_BYINDEX As Long = 4
    ''' <summary>
    ''' Document property identifiers run without gaps from 1 (SCCCA_DOCCOMMENT) to 234
    ''' (SCCCA_DOCTEMPLATE). After that, only 250, 251 and 252 are named, for the SYSTEM_ entries,
    ''' so a value from 235 to 249 has no name in this module.
    ''' </summary>
    Public Const SCCCA_DOCCOMMENT As Long = 1
    Public Const SCCCA_KEYWORD As Long = 2
    Public Const SCCCA_LASTSAVEDBY As Long = 3
    Public Const SCCCA_PRIMARYAUTHOR As Long = 4
    Public Const SCCCA_SUBJECT As Long = 5
    Public Const SCCCA_TITLE As Long = 6
    Public Const SCCCA_ABSTRACT As Long = 7
    Public Const SCCCA_ACCOUNT As Long = 8
    Public Const SCCCA_ADDRESS As Long = 9
    Public Const SCCCA_ATTACHMENTS As Long = 10
    Public Const SCCCA_AUTHORIZATION As Long = 11
    Public Const SCCCA_BACKUPDATE As Long = 12
    Public Const SCCCA_BILLTO As Long = 13
    Public Const SCCCA_BLINDCOPY As Long = 14
    Public Const SCCCA_CARBONCOPY As Long = 15
    Public Const SCCCA_CATEGORY As Long = 16
    Public Const SCCCA_CHECKEDBY As Long = 17
    Public Const SCCCA_CLIENT As Long = 18
    Public Const SCCCA_COMPLETEDDATE As Long = 19
    Public Const SCCCA_COUNTCHARS As Long = 20
    Public Const SCCCA_COUNTPAGES As Long = 21
    Public Const SCCCA_COUNTWORDS As Long = 22
    Public Const SCCCA_CREATIONDATE As Long = 23
    Public Const SCCCA_DEPARTMENT As Long = 24
    Public Const SCCCA_DESTINATION As Long = 25
    Public Const SCCCA_DISPOSITION As Long = 26
    Public Const SCCCA_DIVISION As Long = 27
    Public Const SCCCA_EDITMINUTES As Long = 28
    Public Const SCCCA_EDITOR As Long = 29
    Public Const SCCCA_FORWARDTO As Long = 30
    Public Const SCCCA_GROUP As Long = 31
    Public Const SCCCA_LANGUAGE As Long = 32
    Public Const SCCCA_LASTPRINTDATE As Long = 33
    Public Const SCCCA_MAILSTOP As Long = 34
    Public Const SCCCA_MATTER As Long = 35
    Public Const SCCCA_OFFICE As Long = 36
    Public Const SCCCA_OPERATOR As Long = 37
    Public Const SCCCA_OWNER As Long = 38
    Public Const SCCCA_PROJECT As Long = 39
    Public Const SCCCA_PUBLISHER As Long = 40
    Public Const SCCCA_PURPOSE As Long = 41
    Public Const SCCCA_RECEIVEDFROM As Long = 42
    Public Const SCCCA_RECORDEDBY As Long = 43
    Public Const SCCCA_RECORDEDDATE As Long = 44
    Public Const SCCCA_REFERENCE As Long = 45
    Public Const SCCCA_REVISIONDATE As Long = 46
    Public Const SCCCA_REVISIONNOTES As Long = 47
    Public Const SCCCA_REVISIONNUMBER As Long = 48
    Public Const SCCCA_SECONDARYAUTHOR As Long = 49
    Public Const SCCCA_SECTION As Long = 50
    Public Const SCCCA_SECURITY As Long = 51
    Public Const SCCCA_SOURCE As Long = 52
    Public Const SCCCA_STATUS As Long = 53
    Public Const SCCCA_DOCTYPE As Long = 54
    Public Const SCCCA_TYPIST As Long = 55
    Public Const SCCCA_VERSIONDATE As Long = 56
    Public Const SCCCA_VERSIONNOTES As Long = 57
    Public Const SCCCA_VERSIONNUMBER As Long = 58
    Public Const SCCCA_BASEFILELOCATION As Long = 59
    Public Const SCCCA_MANAGER As Long = 60
    Public Const SCCCA_COMPANY As Long = 61
    Public Const SCCCA_LASTSAVEDATE As Long = 62
    Public Const SCCCA_PRESENTATIONFORMAT As Long = 63
    Public Const SCCCA_COUNTBYTES As Long = 64
    Public Const SCCCA_COUNTLINES As Long = 65
    Public Const SCCCA_COUNTPARAS As Long = 66
    Public Const SCCCA_COUNTSLIDES As Long = 67
    Public Const SCCCA_COUNTSLIDESHIDDEN As Long = 68
    Public Const SCCCA_COUNTNOTES As Long = 69
    Public Const SCCCA_COUNTMMCLIPS As Long = 70
    Public Const SCCCA_COUNTCHARSWITHSPACES As Long = 71
    Public Const SCCCA_SCALECROP As Long = 72
    Public Const SCCCA_LINKSDIRTY As Long = 73
    Public Const SCCCA_TITLEOFPARTS As Long = 74
    Public Const SCCCA_HEADINGPAIRS As Long = 75
    Public Const SCCCA_DOCNUMBER As Long = 76
    ''' <summary>
    ''' The ID3_ entries occupy 77 to 161 in one run, each name one above the last, which gives 161
    ''' - 77 + 1 = 85 names. They share the SCCCA_ numbering with the other document properties
    ''' rather than having a space of their own.
    ''' </summary>
    Public Const SCCCA_ID3_AENC As Long = 77
    Public Const SCCCA_ID3_APIC As Long = 78
    Public Const SCCCA_ID3_ASPI As Long = 79
    Public Const SCCCA_ID3_COMM As Long = 80
    Public Const SCCCA_ID3_COMR As Long = 81
    Public Const SCCCA_ID3_ENCR As Long = 82
    Public Const SCCCA_ID3_EQUA As Long = 83
    Public Const SCCCA_ID3_EQU2 As Long = 84
    Public Const SCCCA_ID3_ETCO As Long = 85
    Public Const SCCCA_ID3_GEOB As Long = 86
    Public Const SCCCA_ID3_GRID As Long = 87
    Public Const SCCCA_ID3_IPLS As Long = 88
    Public Const SCCCA_ID3_LINK As Long = 89
    Public Const SCCCA_ID3_MCDI As Long = 90
    Public Const SCCCA_ID3_MLLT As Long = 91
    Public Const SCCCA_ID3_OWNE As Long = 92
    Public Const SCCCA_ID3_PRIV As Long = 93
    Public Const SCCCA_ID3_PCNT As Long = 94
    Public Const SCCCA_ID3_POPM As Long = 95
    Public Const SCCCA_ID3_POSS As Long = 96
    Public Const SCCCA_ID3_RBUF As Long = 97
    Public Const SCCCA_ID3_RVAD As Long = 98
    Public Const SCCCA_ID3_RVA2 As Long = 99
    Public Const SCCCA_ID3_RVRB As Long = 100
    Public Const SCCCA_ID3_SEEK As Long = 101
    Public Const SCCCA_ID3_SIGN As Long = 102
    Public Const SCCCA_ID3_SYLT As Long = 103
    Public Const SCCCA_ID3_SYTC As Long = 104
    Public Const SCCCA_ID3_TALB As Long = 105
    Public Const SCCCA_ID3_TBPM As Long = 106
    Public Const SCCCA_ID3_TCOM As Long = 107
    Public Const SCCCA_ID3_TCON As Long = 108
    Public Const SCCCA_ID3_TCOP As Long = 109
    Public Const SCCCA_ID3_TDAT As Long = 110
    Public Const SCCCA_ID3_TDLY As Long = 111
    Public Const SCCCA_ID3_TENC As Long = 112
    Public Const SCCCA_ID3_TEXT As Long = 113
    Public Const SCCCA_ID3_TFLT As Long = 114
    Public Const SCCCA_ID3_TIME As Long = 115
    Public Const SCCCA_ID3_TIPL As Long = 116
    Public Const SCCCA_ID3_TIT1 As Long = 117
    Public Const SCCCA_ID3_TIT2 As Long = 118
    Public Const SCCCA_ID3_TIT3 As Long = 119
    Public Const SCCCA_ID3_TKEY As Long = 120
    Public Const SCCCA_ID3_TLAN As Long = 121
    Public Const SCCCA_ID3_TLEN As Long = 122
    Public Const SCCCA_ID3_TMCL As Long = 123
    Public Const SCCCA_ID3_TMOO As Long = 124
    Public Const SCCCA_ID3_TMED As Long = 125
    Public Const SCCCA_ID3_TOAL As Long = 126
    Public Const SCCCA_ID3_TOFN As Long = 127
    Public Const SCCCA_ID3_TOLY As Long = 128
    Public Const SCCCA_ID3_TOPE As Long = 129
    Public Const SCCCA_ID3_TORY As Long = 130
    Public Const SCCCA_ID3_TOWN As Long = 131
    Public Const SCCCA_ID3_TPE1 As Long = 132
    Public Const SCCCA_ID3_TPE2 As Long = 133
    Public Const SCCCA_ID3_TPE3 As Long = 134
    Public Const SCCCA_ID3_TPE4 As Long = 135
    Public Const SCCCA_ID3_TPOS As Long = 136
    Public Const SCCCA_ID3_TPRO As Long = 137
    Public Const SCCCA_ID3_TPUB As Long = 138
    Public Const SCCCA_ID3_TRCK As Long = 139
    Public Const SCCCA_ID3_TRDA As Long = 140
    Public Const SCCCA_ID3_TRSN As Long = 141
    Public Const SCCCA_ID3_TRSO As Long = 142
    Public Const SCCCA_ID3_TSIZ As Long = 143
    Public Const SCCCA_ID3_TSRC As Long = 144
    Public Const SCCCA_ID3_TSOA As Long = 145
    Public Const SCCCA_ID3_TSOP As Long = 146
    Public Const SCCCA_ID3_TSOT As Long = 147
    Public Const SCCCA_ID3_TSSE As Long = 148
    Public Const SCCCA_ID3_TSST As Long = 149
    Public Const SCCCA_ID3_TYER As Long = 150
    Public Const SCCCA_ID3_UFID As Long = 151
    Public Const SCCCA_ID3_USER As Long = 152
    Public Const SCCCA_ID3_USLT As Long = 153
    Public Const SCCCA_ID3_WCOM As Long = 154
    Public Const SCCCA_ID3_WCOP As Long = 155
    Public Const SCCCA_ID3_WOAF As Long = 156
    Public Const SCCCA_ID3_WOAR As Long = 157
    Public Const SCCCA_ID3_WOAS As Long = 158
    Public Const SCCCA_ID3_WORS As Long = 159
    Public Const SCCCA_ID3_WPAY As Long = 160
    Public Const SCCCA_ID3_WPUB As Long = 161
    Public Const SCCCA_APPVERSION As Long = 162
    ''' <summary>
    ''' The MULTIMEDIA_ names fill 163 to 232, directly after SCCCA_APPVERSION at 162, and are
    ''' followed by 233 and 234 before the gap.
    ''' </summary>
    Public Const SCCCA_MULTIMEDIA_ALBUM As Long = 163
    Public Const SCCCA_MULTIMEDIA_ARRANGER As Long = 164
    Public Const SCCCA_MULTIMEDIA_ARTIST As Long = 165
    Public Const SCCCA_MULTIMEDIA_AUTHOR As Long = 166
    Public Const SCCCA_MULTIMEDIA_CHAPTER As Long = 167
    Public Const SCCCA_MULTIMEDIA_COMMENT As Long = 168
    Public Const SCCCA_MULTIMEDIA_COMPOSER As Long = 169
    Public Const SCCCA_MULTIMEDIA_COPYRIGHT As Long = 170
    Public Const SCCCA_MULTIMEDIA_CREATIONDATE As Long = 171
    Public Const SCCCA_MULTIMEDIA_DESCRIPTION As Long = 172
    Public Const SCCCA_MULTIMEDIA_DIRECTOR As Long = 173
    Public Const SCCCA_MULTIMEDIA_DISCLAIMER As Long = 174
    Public Const SCCCA_MULTIMEDIA_EDITDATEDESCRIPTION As Long = 175
    Public Const SCCCA_MULTIMEDIA_ENCODER As Long = 176
    Public Const SCCCA_MULTIMEDIA_FORMAT As Long = 177
    Public Const SCCCA_MULTIMEDIA_GENRE As Long = 178
    Public Const SCCCA_MULTIMEDIA_HOSTCOMPUTER As Long = 179
    Public Const SCCCA_MULTIMEDIA_INFO As Long = 180
    Public Const SCCCA_MULTIMEDIA_ISRC As Long = 181
    Public Const SCCCA_MULTIMEDIA_RECORDLABEL As Long = 182
    Public Const SCCCA_MULTIMEDIA_RECORDLABELURL As Long = 183
    Public Const SCCCA_MULTIMEDIA_FILECREATOR As Long = 184
    Public Const SCCCA_MULTIMEDIA_FILECREATORURL As Long = 185
    Public Const SCCCA_MULTIMEDIA_MODEL As Long = 186
    Public Const SCCCA_MULTIMEDIA_TITLE As Long = 187
    Public Const SCCCA_MULTIMEDIA_ORIGINALARTIST As Long = 188
    Public Const SCCCA_MULTIMEDIA_RECORDINGCOPYRIGHT As Long = 189
    Public Const SCCCA_MULTIMEDIA_PRODUCER As Long = 190
    Public Const SCCCA_MULTIMEDIA_PERFORMER As Long = 191
    Public Const SCCCA_MULTIMEDIA_PERFORMERURL As Long = 192
    Public Const SCCCA_MULTIMEDIA_PRODUCT As Long = 193
    Public Const SCCCA_MULTIMEDIA_HWSWREQS As Long = 194
    Public Const SCCCA_MULTIMEDIA_SUBTITLE As Long = 195
    Public Const SCCCA_MULTIMEDIA_SOURCECREDITS As Long = 196
    Public Const SCCCA_MULTIMEDIA_SONGWRITER As Long = 197
    Public Const SCCCA_MULTIMEDIA_SOFTWARE As Long = 198
    Public Const SCCCA_MULTIMEDIA_TRACK As Long = 199
    Public Const SCCCA_MULTIMEDIA_WARNING As Long = 200
    Public Const SCCCA_MULTIMEDIA_WRITER As Long = 201
    Public Const SCCCA_MULTIMEDIA_URL As Long = 202
    Public Const SCCCA_MULTIMEDIA_WIDTH As Long = 203
    Public Const SCCCA_MULTIMEDIA_HEIGHT As Long = 204
    Public Const SCCCA_MULTIMEDIA_RATING As Long = 205
    Public Const SCCCA_MULTIMEDIA_ENCODERDESCRIPTION As Long = 206
    Public Const SCCCA_MULTIMEDIA_KEYWORDS As Long = 207
    Public Const SCCCA_MULTIMEDIA_RELATED As Long = 208
    Public Const SCCCA_MULTIMEDIA_CREATIONTIME As Long = 209
    Public Const SCCCA_MULTIMEDIA_MANUFACTURER As Long = 210
    Public Const SCCCA_MULTIMEDIA_ARCHIVE As Long = 211
    Public Const SCCCA_MULTIMEDIA_COMMISSIONEDBY As Long = 212
    Public Const SCCCA_MULTIMEDIA_CROPPED As Long = 213
    Public Const SCCCA_MULTIMEDIA_DIMENSIONS As Long = 214
    Public Const SCCCA_MULTIMEDIA_RESOLUTION As Long = 215
    Public Const SCCCA_MULTIMEDIA_ENGINEER As Long = 216
    Public Const SCCCA_MULTIMEDIA_LIGHTNESS As Long = 217
    Public Const SCCCA_MULTIMEDIA_MEDIUM As Long = 218
    Public Const SCCCA_MULTIMEDIA_PALETTE As Long = 219
    Public Const SCCCA_MULTIMEDIA_SUBJECT As Long = 220
    Public Const SCCCA_MULTIMEDIA_SHARPNESS As Long = 221
    Public Const SCCCA_MULTIMEDIA_SOURCEFORM As Long = 222
    Public Const SCCCA_MULTIMEDIA_TECHNICIAN As Long = 223
    Public Const SCCCA_MULTIMEDIA_NUMBEROFCHANNELS As Long = 224
    Public Const SCCCA_MULTIMEDIA_SAMPLINGRATE As Long = 225
    Public Const SCCCA_MULTIMEDIA_GROUPING As Long = 226
    Public Const SCCCA_MULTIMEDIA_CATEGORY As Long = 227
    Public Const SCCCA_MULTIMEDIA_LYRICS As Long = 228
    Public Const SCCCA_MULTIMEDIA_TVNETWORK As Long = 229
    Public Const SCCCA_MULTIMEDIA_TVSHOW As Long = 230
    Public Const SCCCA_MULTIMEDIA_EPISODE As Long = 231
    Public Const SCCCA_MULTIMEDIA_PURCHASEDATE As Long = 232
    Public Const SCCCA_XMPNAMESPACE As Long = 233
    Public Const SCCCA_DOCTEMPLATE As Long = 234
    ''' <summary>
    ''' The SYSTEM_ ids 250 to 252 are separated from the 1 to 234 run by unnamed values, so a test
    ''' such as id &lt;= 234 splits them from every other SCCCA_ document property.
    ''' </summary>
    Public Const SCCCA_SYSTEM_FILESIZE As Long = 250
    Public Const SCCCA_SYSTEM_FILECREATED As Long = 251
    Public Const SCCCA_SYSTEM_FILEMODIFIED As Long = 252
    Public Const OIX_ANNOTATION_GOTOFIRST As Long = 0
    Public Const OIX_ANNOTATION_GOTOLAST As Long = 1
    Public Const OIX_ANNOTATION_GOTOPREV As Long = 2
    Public Const OIX_ANNOTATION_GOTONEXT As Long = 3
    ''' <summary>
    ''' These three options are bits, 1, 2 and 4, that combine with Or; for example, USEFOREGROUND
    ''' Or USECHARATTR = 5.
    ''' </summary>
    Public Const SCCVW_USEFOREGROUND As Long = 1
    Public Const SCCVW_USEBACKGROUND As Long = 2
    Public Const SCCVW_USECHARATTR As Long = 4
    ''' <summary>
    ''' The horizontal scroll codes LINELEFT to PAGERIGHT (3 to 6) reuse the numbers of the vertical
    ''' codes LINEUP to PAGEDOWN, so 3 is both LINELEFT and LINEUP. Only the axis the code is used
    ''' for tells them apart. SCCSB_POSITION is 7, and NEXTDOCPAGE and PREVDOCPAGE jump to 10 and
    ''' 11, leaving 8 and 9 unnamed.
    ''' </summary>
    Public Const SCCSB_LINELEFT As Long = 3
    Public Const SCCSB_LINERIGHT As Long = 4
    Public Const SCCSB_PAGELEFT As Long = 5
    Public Const SCCSB_PAGERIGHT As Long = 6
    Public Const SCCSB_POSITION As Long = 7
    ''' <summary>
    ''' TOP and BOTTOM are 1 and 2 and have no horizontal counterpart. Taken with the codes above,
    ''' the named scroll codes are 1 to 7, 10 and 11.
    ''' </summary>
    Public Const SCCSB_TOP As Long = 1
    Public Const SCCSB_BOTTOM As Long = 2
    Public Const SCCSB_LINEUP As Long = 3
    Public Const SCCSB_LINEDOWN As Long = 4
    Public Const SCCSB_PAGEUP As Long = 5
    Public Const SCCSB_PAGEDOWN As Long = 6
    Public Const SCCSB_NEXTDOCPAGE As Long = 10
    Public Const SCCSB_PREVDOCPAGE As Long = 11
    ''' <summary>
    ''' The zoom commands 0 to 4 are exclusive choices. SCCVW_ZOOM_NOP is 0, so an unassigned Long
    ''' requests no zoom change.
    ''' </summary>
    Public Const SCCVW_ZOOM_NOP As Long = 0
    Public Const SCCVW_ZOOM_IN As Long = 1
    Public Const SCCVW_ZOOM_OUT As Long = 2
    Public Const SCCVW_ZOOM_SELECTION As Long = 3
    Public Const SCCVW_ZOOM_RESET As Long = 4
    ''' <summary>
    ''' These print options are single bits (1, 2, 32, 128, 512, 1024) combined with Or. A value
    ''' asking for a printer name, collation and copies is USEPRINTERNAME Or USECOLLATE Or USECOPIES
    ''' = 2 + 512 + 1024 = 1538, and 1538 And SCCVW_USEPRINTERDC = 0 shows that bit is clear.
    ''' </summary>
    Public Const SCCVW_USECOLLATE As Long = 512
    Public Const SCCVW_USEPRINTHEADER As Long = 32
    Public Const SCCVW_USECOPIES As Long = 1024
    Public Const SCCVW_USEPRINTERDC As Long = 1
    Public Const SCCVW_USEPRINTERNAME As Long = 2
    Public Const SCCVW_USEABORTPROC As Long = 128
    ''' <summary>
    ''' The search options form three small groups that reuse the same numbers: 1 is SEARCHCASE,
    ''' SEARCHTOP and SEARCHFORWARD at once. Values from different groups therefore cannot share one
    ''' field; for example, SEARCHNOCASE + SEARCHBACK = 4, which is the same number as
    ''' SEARCHCURRENT.
    ''' </summary>
    Public Const SCCVW_SEARCHCASE As Long = 1
    Public Const SCCVW_SEARCHNOCASE As Long = 2
    Public Const SCCVW_SEARCHTOP As Long = 1
    Public Const SCCVW_SEARCHBOTTOM As Long = 2
    Public Const SCCVW_SEARCHCURRENT As Long = 4
    Public Const SCCVW_SEARCHFORWARD As Long = 1
    Public Const SCCVW_SEARCHBACK As Long = 2
    ''' <summary>
    ''' SCCVW_SEARCHSAME is the only zero among the search values, so an unset direction reads as
    ''' SAME.
    ''' </summary>
    Public Const SCCVW_SEARCHSAME As Long = 0
    ''' <summary>
    ''' The IOTYPE_ values 1, 4 and 13 are distinct selectors, not bits. 13 contains the bits of
    ''' both 1 and 4 (13 And 5 = 5), so a test with And would mistake IOTYPE_REDIRECT for the other
    ''' two; compare with = instead.
    ''' </summary>
    Public Const IOTYPE_OEMPATH As Long = 1
    Public Const IOTYPE_UNICODEPATH As Long = 4
    Public Const IOTYPE_REDIRECT As Long = 13
    ''' <summary>
    ''' The dialog identifiers fill 539290 to 539299 except 539297, which has no name. They are
    ''' written out of numeric order, and SCCID_PRINTOPTIONSDIALOG (539290) is the lowest.
    ''' </summary>
    Public Const SCCID_DISPLAYOPTIONSDIALOG As Long = 539293
    Public Const SCCID_DISPLAYMOREDIALOG As Long = 539294
    Public Const SCCID_PRINTOPTIONSDIALOG As Long = 539290
    Public Const SCCID_PRINTMOREDIALOG As Long = 539295
    Public Const SCCID_CLIPBOARDOPTIONSDIALOG As Long = 539298
    Public Const SCCID_CLIPBOARDMOREDIALOG As Long = 539299
    Public Const SCCID_PRINTDIALOG As Long = 539291
    Public Const SCCID_PRINTSETUPDIALOG As Long = 539296
    Public Const SCCID_SELECTFONTDIALOG As Long = 539292
    Public Const OIT_FILEACCESS_PASSWORD As Long = 1
    Public Const OIT_FILEACCESS_NOTESID As Long = 2
    ''' <summary>
    ''' The option identifiers that follow are listed mostly by name, not by value, and related
    ''' settings sit in small numeric clusters. The SCCID_DB entries fill 338281 to 338287, the
    ''' SCCID_SS entries lie between 338181 and 338195, and the SCCID_VEC entries lie between 338081
    ''' and 338088. A few names start with SCCOPT_ but share the same number space; for example,
    ''' SCCOPT_SSSHOWHIDDENCELLS (338195) sits beside the SCCID_SS values.
    ''' </summary>
    Public Const SCCID_ANTIALIAS As Long = 273254
    Public Const SCCID_ARCSORTORDER As Long = 338582
    ''' <summary>
    ''' The SCCID_BMP options sit at 337980 and at 337990 to 337994. SCCID_BMPZOOM (337994) is
    ''' declared much further down but belongs to the same cluster by value.
    ''' </summary>
    Public Const SCCID_BMPDITHER As Long = 337992
    Public Const SCCID_BMPFITMODE As Long = 337993
    Public Const SCCID_BMPPRINTASPECT As Long = 337990
    Public Const SCCID_BMPPRINTBORDER As Long = 337991
    Public Const SCCID_BMPROTATION As Long = 337980
    Public Const SCCID_DEFAULTCLIPBOARDFONT As Long = 338382
    Public Const SCCID_DBCLIPBOARD As Long = 338284
    Public Const SCCID_DBDRAFTMODE As Long = 338286
    Public Const SCCID_DBFIELDNAMESTOCLIP As Long = 338285
    Public Const SCCID_DBPRINTFITTOPAGE As Long = 338287
    Public Const SCCID_DBPRINTGRIDLINES As Long = 338282
    Public Const SCCID_DBPRINTHEADINGS As Long = 338283
    Public Const SCCID_DBSHOWGRIDLINES As Long = 338281
    Public Const SCCID_DEFAULTINPUTCHARSET As Long = 342980
    ''' <summary>
    ''' The SCCID_ names ending in FLAGS form one run from 338481 to 338486: DIALOGFLAGS,
    ''' SYSTEMFLAGS, INTLFLAGS, SCROLLFLAGS, OLEFLAGS and FIFLAGS, in that numeric order.
    ''' SCCOPT_FORMATFLAGS (273264) is not part of it.
    ''' </summary>
    Public Const SCCID_DIALOGFLAGS As Long = 338481
    Public Const SCCID_DEFAULTDISPLAYFONT As Long = 337780
    Public Const SCCID_DOCUMENTMEMORYMODE As Long = 338490
    Public Const SCCID_WPDISABLEEMAILHEADER As Long = 337891
    Public Const SCCID_OLEFLAGS As Long = 338485
    Public Const SCCID_FALLBACKFORMAT As Long = 337785
    Public Const SCCID_FIFLAGS As Long = 338486
    ''' <summary>
    ''' SCCID_FILTERLZW (273246), SCCID_FILTERJPG (273247), SCCID_IGNORE_PASSWORD (273253) and
    ''' SCCID_ANTIALIAS (273254) form a low cluster well below the 337000 to 339000 band that holds
    ''' most options here. SCCOPT_FORMATFLAGS (273264) and SCCID_UNMAPPABLECHAR (277344) lie in the
    ''' same low region.
    ''' </summary>
    Public Const SCCID_FILTERJPG As Long = 273247
    Public Const SCCID_FILTERLZW As Long = 273246
    Public Const SCCID_IGNORE_PASSWORD As Long = 273253
    Public Const SCCID_HTML_COND_COMMENT_MODE As Long = 338792
    Public Const SCCOPT_PDF_FILTER_REORDER_BIDI As Long = 338791
    Public Const SCCID_FONTSCALINGFACTOR As Long = 337795
    Public Const SCCOPT_FORMATFLAGS As Long = 273264
    Public Const SCCID_SCROLLFLAGS As Long = 338484
    Public Const SCCID_VECZOOM As Long = 338084
    Public Const SCCID_BMPZOOM As Long = 337994
    Public Const SCCID_INTLFLAGS As Long = 338483
    Public Const SCCID_PARSEXMPMETADATA As Long = 338786
    ''' <summary>
    ''' The print-related option ids cluster from 337782 to 337795. SCCID_PRINTSTARTPAGE is 337789
    ''' and SCCID_PRINTENDPAGE one above it at 337790, even though the end page is declared first.
    ''' Collate and copies follow at 337791 and 337792.
    ''' </summary>
    Public Const SCCID_PRINTCOLLATE As Long = 337791
    Public Const SCCID_PRINTCOPIES As Long = 337792
    Public Const SCCID_PRINTENDPAGE As Long = 337790
    Public Const SCCID_DEFAULTPRINTFONT As Long = 337783
    Public Const SCCID_PRINTJOBNAME As Long = 337787
    Public Const SCCID_DEFAULTPRINTMARGINS As Long = 337782
    Public Const SCCID_PRINTSTARTPAGE As Long = 337789
    Public Const SCCID_REORDERMETHOD As Long = 338731
    ''' <summary>
    ''' SCCID_RESOURCELIBRARYID (75566) is far below every other SCCID_ value, so a range check
    ''' written for the 273000 to 343000 band would not include it.
    ''' </summary>
    Public Const SCCID_RESOURCELIBRARYID As Long = 75566
    Public Const SCCID_SSCLIPBOARD As Long = 338184
    Public Const SCCID_SSDRAFTMODE As Long = 338187
    Public Const SCCID_SSPRINTDIRECTION As Long = 338192
    Public Const SCCID_SSPRINTFITTOPAGE As Long = 338188
    Public Const SCCID_SSPRINTGRIDLINES As Long = 338182
    Public Const SCCID_SSPRINTHEADINGS As Long = 338183
    Public Const SCCID_SSPRINTSCALEPERCENT As Long = 338189
    Public Const SCCID_SSPRINTSCALEXHIGH As Long = 338190
    Public Const SCCID_SSPRINTSCALEXWIDE As Long = 338191
    Public Const SCCID_SSSHOWGRIDLINES As Long = 338181
    Public Const SCCOPT_SSSHOWHIDDENCELLS As Long = 338195
    Public Const SCCID_SYSTEMFLAGS As Long = 338482
    Public Const SCCID_TIMEZONE As Long = 338691
    ''' <summary>
    ''' SCCID_TOCLIPBOARD (338381) and SCCID_DEFAULTCLIPBOARDFONT (338382) are neighbours by value
    ''' even though they are declared far apart.
    ''' </summary>
    Public Const SCCID_TOCLIPBOARD As Long = 338381
    Public Const SCCID_UNMAPPABLECHAR As Long = 277344
    Public Const SCCID_USEDOCPAGESETTINGS As Long = 337794
    Public Const SCCID_VECFITMODE As Long = 338083
    Public Const SCCID_VECPRINTASPECT As Long = 338081
    Public Const SCCID_VECPRINTBACKGROUND As Long = 338088
    Public Const SCCID_VECPRINTBORDER As Long = 338082
    Public Const SCCID_VECSHOWBACKGROUND As Long = 338087
    Public Const SCCID_WHATTOPRINT As Long = 337788
    ''' <summary>
    ''' The SCCID_WP options sit at 337881, 337886, 337887, 337891 and 337892.
    ''' SCCID_WPDISABLEEMAILHEADER (337891) belongs to this cluster by value even though it is
    ''' declared among the D names.
    ''' </summary>
    Public Const SCCID_WPDISPLAYMODE As Long = 337881
    Public Const SCCID_WPEMAILHEADEROUTPUT As Long = 337892
    Public Const SCCID_WPFITMODE As Long = 337886
    Public Const SCCID_WPWRAPTOWINDOW As Long = 337887

    '********************************************************************
    ' Error returns
    '********************************************************************
    Public Const IOERR_OK As Long = 0
    ''' <summary>
    ''' IOERR_OK is 0, and every other IOERR_ value is negative, so result &lt; IOERR_OK catches all
    ''' of them. That test treats IOERR_FALSE (-10) the same as IOERR_UNKNOWN (-1), so where the two
    ''' must be handled differently, check IOERR_FALSE by equality first. The values are not
    ''' declared in numeric order.
    ''' </summary>
    Public Const IOERR_UNKNOWN As Long = -1
    Public Const IOERR_EOF As Long = -9
    Public Const IOERR_BADINFOID As Long = -7
    Public Const IOERR_INSUFFICIENTBUFFER As Long = -19
    Public Const IOERR_FALSE As Long = -10
    ''' <summary>
    ''' The seek origins are TOP 0, CURRENT 1 and BOTTOM 2. The declaration order here (TOP, BOTTOM,
    ''' CURRENT) differs from the numeric order.
    ''' </summary>
    Public Const IOSEEK_TOP As Long = 0
    Public Const IOSEEK_BOTTOM As Long = 2
    Public Const IOSEEK_CURRENT As Long = 1
    ''' <summary>
    ''' The info selectors 3, 4, 6 and 27 to 29 are sparse and are not related to each other by
    ''' arithmetic. Only IOGETINFO_DPATHNAME, IOGETINFO_GENSECONDARYDP and
    ''' IOGETINFO_GENSECONDARYFULLDP are consecutive.
    ''' </summary>
    Public Const IOGETINFO_FILENAME As Long = 3
    Public Const IOGETINFO_PATHNAME As Long = 6
    Public Const IOGETINFO_ISOLE2STORAGE As Long = 4
    Public Const IOGETINFO_DPATHNAME As Long = 27
    Public Const IOGETINFO_GENSECONDARYDP As Long = 28
    Public Const IOGETINFO_GENSECONDARYFULLDP As Long = 29

    '********************************************************************
    ' Return values
    '********************************************************************
    Public Const OIX_TRUE As Long = 1
    ''' <summary>
    ''' OIX_TRUE is 1, whereas converting the VB True to a number gives -1 (CLng(True) = -1). A
    ''' result must therefore be compared with OIX_TRUE, or tested against OIX_FALSE, and never
    ''' compared with CLng(True). Testing result &lt;&gt; OIX_FALSE also accepts any other nonzero
    ''' value, while result = OIX_TRUE accepts only 1.
    ''' </summary>
    Public Const OIX_FALSE As Long = 0
    ''' <summary>
    ''' Dialog results run the opposite way from the truth values. OIX_DIALOG_OK is 0, the same
    ''' number as OIX_FALSE, and OIX_DIALOG_CANCEL is 1, the same as OIX_TRUE, so a dialog result
    ''' must not be read as a truth value.
    ''' </summary>
    Public Const OIX_DIALOG_OK As Long = 0
    Public Const OIX_DIALOG_CANCEL As Long = 1

    ''' <summary>
    ''' From here to the end, the FI_ format identifiers are plain numbers compared for equality,
    ''' grouped in numeric bands: 1000 to 1199, 1200 to 1232, 1301 to 1375, 1400 to 1493, 1500 to
    ''' 1654, 1700 to 1728, 1800 to 1829, 1998 and 1999, 2004 to 2031, 2200 to 2243, 2400 to 2406,
    ''' 4000 to 4132, and 5000 to 5015. Bands have holes and are sometimes declared out of numeric
    ''' order. A band test must use these exact bounds, not round hundreds.
    ''' </summary>
    Public Const FI_WORD4 As Long = 1000
    Public Const FI_WORD5 As Long = 1001
    Public Const FI_WORDSTAR5 As Long = 1002
    Public Const FI_WORDSTAR4 As Long = 1003
    Public Const FI_WORDSTAR2000 As Long = 1004
    Public Const FI_WORDPERFECT5 As Long = 1005
    Public Const FI_MULTIMATE36 As Long = 1006
    Public Const FI_MULTIMATEADV As Long = 1007
    Public Const FI_RFT As Long = 1008
    Public Const FI_TXT As Long = 1009
    Public Const FI_SMART As Long = 1010
    Public Const FI_SAMNA As Long = 1011
    Public Const FI_PFSWRITEA As Long = 1012
    Public Const FI_PFSWRITEB As Long = 1013
    Public Const FI_PROWRITE1 As Long = 1014
    Public Const FI_PROWRITE2 As Long = 1015
    Public Const FI_IBMWRITING As Long = 1016
    Public Const FI_FIRSTCHOICE As Long = 1017
    Public Const FI_WORDMARC As Long = 1018
    Public Const FI_DIF As Long = 1019
    Public Const FI_VOLKSWRITER As Long = 1020
    Public Const FI_DX As Long = 1021
    Public Const FI_SPRINT As Long = 1022
    Public Const FI_WORDPERFECT42 As Long = 1023
    Public Const FI_TOTALWORD As Long = 1024
    Public Const FI_IWP As Long = 1025
    Public Const FI_WORDSTAR55 As Long = 1026
    Public Const FI_WANGWPS As Long = 1027
    Public Const FI_RTF As Long = 1028
    Public Const FI_MACWORD3 As Long = 1029
    Public Const FI_MACWORD4 As Long = 1030
    Public Const FI_MASS11PC As Long = 1031
    Public Const FI_MACWRITEII As Long = 1032
    Public Const FI_XYWRITE As Long = 1033
    Public Const FI_FFT As Long = 1034
    Public Const FI_MACWORDPERFECT As Long = 1035
    Public Const FI_DISPLAYWRITE4 As Long = 1036
    Public Const FI_MASS11VAX As Long = 1037
    Public Const FI_WORDPERFECT51 As Long = 1038
    Public Const FI_MULTIMATE40 As Long = 1039
    Public Const FI_QAWRITE As Long = 1040
    Public Const FI_MULTIMATENOTE As Long = 1041
    ''' <summary>
    ''' 1042 has no name, sitting between 1041 and 1043. The 1000 to 1199 run has exactly seven such
    ''' holes, at 1042, 1052, 1152, 1164, 1169, 1176 and 1183, so it holds 193 names rather than
    ''' 200.
    ''' </summary>
    Public Const FI_PCFILELETTER As Long = 1043
    Public Const FI_MANUSCRIPT1 As Long = 1044
    Public Const FI_MANUSCRIPT2 As Long = 1045
    Public Const FI_ENABLEWP As Long = 1046
    Public Const FI_WINWRITE As Long = 1047
    Public Const FI_WORKS1 As Long = 1048
    Public Const FI_WORKS2 As Long = 1049
    Public Const FI_WORDSTAR6 As Long = 1050
    Public Const FI_OFFICEWRITER As Long = 1051
    Public Const FI_DISPLAYWRITE5 As Long = 1053
    Public Const FI_WINWORD1 As Long = 1054
    Public Const FI_WINWORD1COMPLEX As Long = 1055
    Public Const FI_AMI As Long = 1056
    Public Const FI_AMIPRO As Long = 1057
    Public Const FI_FIRSTCHOICE3 As Long = 1058
    Public Const FI_MACWORDPERFECT2 As Long = 1059
    Public Const FI_MACWORKSWP2 As Long = 1060
    Public Const FI_PROWRITEPLUS As Long = 1061
    Public Const FI_LEGACY As Long = 1062
    Public Const FI_SIGNATURE As Long = 1063
    Public Const FI_WINWORDSTAR As Long = 1064
    Public Const FI_WINWORD2 As Long = 1065
    Public Const FI_JUSTWRITE As Long = 1066
    Public Const FI_WORDSTAR7 As Long = 1067
    Public Const FI_WINWORKSWP As Long = 1068
    Public Const FI_JUSTWRITE2 As Long = 1069
    Public Const FI_AMICLIP As Long = 1070
    Public Const FI_LEGACYCLIP As Long = 1071
    Public Const FI_PROWRITEPLUSCLIP As Long = 1072
    Public Const FI_MACWORD5 As Long = 1073
    Public Const FI_ENABLEWP4 As Long = 1074
    Public Const FI_WORDPERFECT6 As Long = 1075
    Public Const FI_WORD6 As Long = 1076
    Public Const FI_DX31 As Long = 1077
    Public Const FI_WPFENCRYPT As Long = 1078
    Public Const FI_QAWRITE3 As Long = 1079
    Public Const FI_MACWORDPERFECT3 As Long = 1080
    Public Const FI_CEOWORD As Long = 1081
    Public Const FI_WINWORD6 As Long = 1082
    Public Const FI_WORDPERFECT51J As Long = 1083
    Public Const FI_ICHITARO3 As Long = 1084
    Public Const FI_ICHITARO4 As Long = 1085
    Public Const FI_WINWORD1J As Long = 1086
    Public Const FI_WINWORD5J As Long = 1087
    Public Const FI_MATSU4 As Long = 1088
    Public Const FI_MATSU5 As Long = 1089
    Public Const FI_P1 As Long = 1090
    Public Const FI_RTFJ As Long = 1091
    Public Const FI_CEOWRITE As Long = 1092
    Public Const FI_WINWORKSWP3 As Long = 1093
    Public Const FI_WORDPAD As Long = 1094
    Public Const FI_WPFUNKNOWN As Long = 1095
    Public Const FI_WINWORD2_OLECONV As Long = 1096
    Public Const FI_WORDPERFECT61 As Long = 1097
    Public Const FI_FTDF As Long = 1098
    Public Const FI_WORDPERFECT5E As Long = 1099
    Public Const FI_WORDPERFECT6E As Long = 1100
    Public Const FI_HTML As Long = 1101
    Public Const FI_WINWORD7 As Long = 1102
    Public Const FI_AREHANGEUL As Long = 1103
    Public Const FI_HANA As Long = 1104
    Public Const FI_WINWORKSWP4 As Long = 1105
    Public Const FI_PERFECTWORKS1 As Long = 1106
    Public Const FI_WORDPERFECT7 As Long = 1107
    Public Const FI_WORDPRO As Long = 1108
    Public Const FI_HTML_LATIN2 As Long = 1109
    Public Const FI_HTML_JAPANESESJIS As Long = 1110
    Public Const FI_HTML_JAPANESEEUC As Long = 1111
    Public Const FI_HTML_CHINESEBIG5 As Long = 1112
    Public Const FI_HTML_CHINESEEUC As Long = 1113
    Public Const FI_HTML_CHINESEGB As Long = 1114
    Public Const FI_HTML_KOREANHANGUL As Long = 1115
    Public Const FI_HTML_CYRILLIC1251 As Long = 1116
    Public Const FI_HTML_CYRILLICKOI8 As Long = 1117
    Public Const FI_CYRILLIC1251 As Long = 1118
    Public Const FI_CYRILLICKOI8 As Long = 1119
    Public Const FI_WWRITE_SHIFTJIS As Long = 1120
    Public Const FI_WWRITE_CHINESEGB As Long = 1121
    Public Const FI_WWRITE_HANGEUL As Long = 1122
    Public Const FI_WWRITE_CHINESEBIG5 As Long = 1123
    Public Const FI_WPSPLUS As Long = 1124
    Public Const FI_MACWORD6 As Long = 1125
    Public Const FI_WINWORD97 As Long = 1126
    Public Const FI_RAINBOW As Long = 1127
    Public Const FI_INTERLEAF As Long = 1128
    Public Const FI_MIFF3 As Long = 1129
    Public Const FI_MIFF4 As Long = 1130
    Public Const FI_MIFF5 As Long = 1131
    Public Const FI_TEXTMAIL As Long = 1132
    Public Const FI_MACWORD97 As Long = 1133
    Public Const FI_INTERLEAFJ As Long = 1134
    Public Const FI_MIFF3J As Long = 1135
    Public Const FI_MIFF4J As Long = 1136
    Public Const FI_MIFF5J As Long = 1137
    Public Const FI_MIFF55 As Long = 1138
    Public Const FI_WORDPERFECT8 As Long = 1139
    Public Const FI_ICHITARO8 As Long = 1140
    Public Const FI_VCARD As Long = 1141
    Public Const FI_HTML_CSS As Long = 1142
    Public Const FI_OUTLOOK_MSG_MAIL As Long = 1143
    Public Const FI_POCKETWORD As Long = 1144
    Public Const FI_WORDPRO97 As Long = 1145
    Public Const FI_WINWORD2000 As Long = 1146
    Public Const FI_W2KHTML As Long = 1147
    Public Const FI_XL2KHTML As Long = 1148
    Public Const FI_PP2KHTML As Long = 1149
    Public Const FI_XML As Long = 1150
    Public Const FI_WML As Long = 1151
    Public Const FI_HTML_JAPANESEJIS As Long = 1153
    Public Const FI_WML_CHINESEBIG5 As Long = 1154
    Public Const FI_WML_CHINESEEUC As Long = 1155
    Public Const FI_WML_CHINESEGB As Long = 1156
    Public Const FI_WML_CYRILLIC1251 As Long = 1157
    Public Const FI_WML_CYRILLICKOI8 As Long = 1158
    Public Const FI_WML_JAPANESEJIS As Long = 1159
    Public Const FI_WML_JAPANESESJIS As Long = 1160
    Public Const FI_WML_JAPANESEEUC As Long = 1161
    Public Const FI_WML_KOREANHANGUL As Long = 1162
    Public Const FI_WML_LATIN2 As Long = 1163
    Public Const FI_STAROFFICEWRITER52 As Long = 1165
    Public Const FI_MIFF6 As Long = 1166
    Public Const FI_MIFF6J As Long = 1167
    Public Const FI_MIFF As Long = 1168
    Public Const FI_TEXT As Long = 1170
    Public Const FI_HDML As Long = 1171
    Public Const FI_CHTML As Long = 1172
    Public Const FI_XHTMLB As Long = 1173
    Public Const FI_HTMLAG As Long = 1174
    Public Const FI_HTMLWCA As Long = 1175
    Public Const FI_POCKETWORD20 As Long = 1177
    Public Const FI_WIRELESSHTML As Long = 1178
    Public Const FI_HANGULWP97 As Long = 1179
    Public Const FI_HANGULWP2002 As Long = 1180
    Public Const FI_HTMLUNICODE As Long = 1181
    Public Const FI_XML_DOCTYPE_HTML As Long = 1182
    Public Const FI_EBCDIC As Long = 1184
    Public Const FI_WINWORD2002 As Long = 1185
    Public Const FI_WINWORD2003 As Long = 1186
    Public Const FI_MIME As Long = 1187
    Public Const FI_STAROFFICEWRITER6 As Long = 1188
    Public Const FI_OUTLOOK_PST As Long = 1189
    Public Const FI_XHTML As Long = 1190
    Public Const FI_MSWORKS2000 As Long = 1191
    Public Const FI_MIMEMAIL As Long = 1192
    Public Const FI_MIMENEWS As Long = 1193
    Public Const FI_MIMEOUTLOOKNEWS As Long = 1194
    Public Const FI_MIMEOUTLOOKEML As Long = 1195
    Public Const FI_VCAL As Long = 1196
    Public Const FI_TNEF As Long = 1197
    Public Const FI_MHTML As Long = 1198
    Public Const FI_SEARCHHTML As Long = 1199

    ''' <summary>
    ''' The band starting at 1301 has holes (1304, 1305, 1308, 1310, 1340 and others). It also has
    ''' one entry declared out of place: the value 1355 appears between 1339 and 1341, ahead of the
    ''' run 1341 to 1354.
    ''' </summary>
    Public Const FI_PSTF As Long = 1301
    Public Const FI_PST_2003 As Long = 1302
    Public Const FI_PAB_2002 As Long = 1303
    Public Const FI_YAHOOIM As Long = 1306
    Public Const FI_WORDXML2003 As Long = 1307
    Public Const FI_STAROFFICEWRITER8 As Long = 1309
    Public Const FI_OUTLOOK_OFT_MAIL As Long = 1311
    Public Const FI_WINWORD2007 As Long = 1312
    Public Const FI_ENCRYPTED_WORD2007 As Long = 1313
    Public Const FI_WINWORDTEMPLATE2007 As Long = 1314
    Public Const FI_DRM_UNKNOWN As Long = 1316
    Public Const FI_DRM_WORD As Long = 1317
    Public Const FI_DRM_WORD2007 As Long = 1318
    Public Const FI_XMP As Long = 1320
    Public Const FI_OPENOFFICEWRITER1 As Long = 1323
    Public Const FI_OPENOFFICEWRITER2 As Long = 1324
    Public Const FI_SYMPHONYDOCUMENT As Long = 1325
    Public Const FI_WINWORD2007_MACRO As Long = 1327
    Public Const FI_WINWORDTEMPLATE2007_MACRO As Long = 1328
    Public Const FI_MSWORDPICTURE As Long = 1329
    Public Const FI_XMPS As Long = 1330
    Public Const FI_OPENOFFICEWRITER3 As Long = 1331
    Public Const FI_STAROFFICEWRITER9 As Long = 1332
    Public Const FI_ORACLEOPENOFFICEWRITER3 As Long = 1333
    Public Const FI_SAMSUNGJUNGUM As Long = 1334
    Public Const FI_KINGSOFTWRITER As Long = 1335
    Public Const FI_WINWORD2010 As Long = 1336
    Public Const FI_WINWORDTEMPLATE2010 As Long = 1337
    Public Const FI_WINWORD2010_MACRO As Long = 1338
    Public Const FI_WINWORDTEMPLATE2010_MACRO As Long = 1339
    Public Const FI_ENCRYPTED_WORD2010 As Long = 1355
    Public Const FI_TRILLIAN_TEXT As Long = 1341
    Public Const FI_TRILLIAN_XML As Long = 1342
    Public Const FI_LIVEMESSENGER As Long = 1343
    Public Const FI_AOLMESSENGER As Long = 1344
    Public Const FI_OUTLOOK_MSG_APPT As Long = 1345
    Public Const FI_OUTLOOK_OFT_APPT As Long = 1346
    Public Const FI_OUTLOOK_MSG_JOURNAL As Long = 1347
    Public Const FI_OUTLOOK_OFT_JOURNAL As Long = 1348
    Public Const FI_OUTLOOK_MSG_CONTACT As Long = 1349
    Public Const FI_OUTLOOK_OFT_CONTACT As Long = 1350
    Public Const FI_OUTLOOK_MSG_NOTE As Long = 1351
    Public Const FI_OUTLOOK_OFT_NOTE As Long = 1352
    Public Const FI_OUTLOOK_MSG_TASK As Long = 1353
    Public Const FI_OUTLOOK_OFT_TASK As Long = 1354
    Public Const FI_EMLX As Long = 1356
    Public Const FI_OUTLOOK_MSG_NDR As Long = 1357
    Public Const FI_OUTLOOK_OFT_NDR As Long = 1358
    Public Const FI_OUTLOOK_MSG_POST As Long = 1359
    Public Const FI_OUTLOOK_OFT_POST As Long = 1360
    Public Const FI_OUTLOOK_MSG_DISTLIST As Long = 1361
    Public Const FI_OUTLOOK_OFT_DISTLIST As Long = 1362
    Public Const FI_OUTLOOK_MSG_CDSMAIL As Long = 1363
    Public Const FI_OUTLOOK_OFT_CDSMAIL As Long = 1364
    Public Const FI_OUTLOOK_MSG_ODSMAIL As Long = 1365
    Public Const FI_OUTLOOK_OFT_ODSMAIL As Long = 1366
    Public Const FI_IWORK_PAGES As Long = 1367
    Public Const FI_IWORK_PAGES_PREVIEW As Long = 1368
    Public Const FI_SMIME As Long = 1370
    Public Const FI_SMIME_CLEAR As Long = 1371
    Public Const FI_WINWORD2013 As Long = 1372
    Public Const FI_WINWORDTEMPLATE2013 As Long = 1373
    Public Const FI_WINWORD2013_MACRO As Long = 1374
    Public Const FI_WINWORDTEMPLATE2013_MACRO As Long = 1375

    'phase out:
    Public Const FI_SMARTDATA As Long = 1200
    Public Const FI_DBASE3 As Long = 1201
    Public Const FI_DBASE4 As Long = 1202
    Public Const FI_FRAMEWORKIII As Long = 1203
    Public Const FI_WORKSDATA As Long = 1204
    Public Const FI_DATAEASE As Long = 1205
    Public Const FI_PARADOX3 As Long = 1206
    Public Const FI_PARADOX35 As Long = 1207
    Public Const FI_QADBASE As Long = 1208
    Public Const FI_REFLEX As Long = 1209
    Public Const FI_RBASEV As Long = 1210
    Public Const FI_RBASE5000 As Long = 1211
    Public Const FI_RBASEFILE1 As Long = 1212
    Public Const FI_RBASEFILE3 As Long = 1213
    Public Const FI_FIRSTCHOICE_DB As Long = 1214
    Public Const FI_MACWORKSDB2 As Long = 1215
    Public Const FI_WINWORKSDB As Long = 1216
    Public Const FI_PARADOX4 As Long = 1217
    'new numbers 
    Public Const FI_ACCESS1 As Long = 1218
    Public Const FI_CEODB As Long = 1219
    Public Const FI_WINWORKSDB3 As Long = 1220
    Public Const FI_WINWORKSDB4 As Long = 1221
    Public Const FI_ACCESS7 As Long = 1222
    Public Const FI_MSPROJECT98 As Long = 1223
    Public Const FI_MSPROJECT2000 As Long = 1224
    Public Const FI_MSPROJECT2002 As Long = 1225
    Public Const FI_MSPROJECT2007 As Long = 1226
    Public Const FI_LOTUSNOTESDB As Long = 1227
    Public Const FI_MSPROJECT2010 As Long = 1228
    Public Const FI_ACCESS2000 As Long = 1229
    Public Const FI_ACCESS2007 As Long = 1230
    Public Const FI_ACCESSWEBDATABASE As Long = 1231
    Public Const FI_ACCESS2007TEMPLATES As Long = 1232


    ''' <summary>
    ''' The band from 1400 to 1493 has no holes and is declared in numeric order, with one name per
    ''' value and 94 names in all.
    ''' </summary>
    Public Const FI_SYMPHONY1 As Long = 1400
    Public Const FI_123R1 As Long = 1401
    Public Const FI_123R2 As Long = 1402
    Public Const FI_123R3 As Long = 1403
    Public Const FI_SMARTSHEET As Long = 1404
    Public Const FI_EXCEL As Long = 1405
    Public Const FI_ENABLESHEET As Long = 1406
    Public Const FI_WORKSSHEET As Long = 1407
    Public Const FI_VPPLANNER As Long = 1408
    Public Const FI_TWIN As Long = 1409
    Public Const FI_SUPERCALC5 As Long = 1410
    Public Const FI_QUATTROPRO As Long = 1411
    Public Const FI_QUATTRO As Long = 1412
    Public Const FI_PFS_PLAN As Long = 1413
    Public Const FI_FIRSTCHOICE_SS As Long = 1414
    Public Const FI_EXCEL3 As Long = 1415
    Public Const FI_GENERIC_WKS As Long = 1416
    Public Const FI_MACWORKSSS2 As Long = 1417
    Public Const FI_WINWORKSSS As Long = 1418
    Public Const FI_EXCEL4 As Long = 1419
    Public Const FI_QUATTROPROWIN As Long = 1420
    Public Const FI_123R4 As Long = 1421
    Public Const FI_QUATTROPRO1J As Long = 1422
    Public Const FI_CEOSS As Long = 1423
    Public Const FI_EXCEL5 As Long = 1424
    Public Const FI_MULTIPLAN4 As Long = 1425
    Public Const FI_WINWORKSSS3 As Long = 1426
    Public Const FI_QUATTROPRO4 As Long = 1427
    Public Const FI_QUATTROPRO5 As Long = 1428
    Public Const FI_QUATTROPRO6 As Long = 1429
    Public Const FI_123R2OS2 As Long = 1430
    Public Const FI_123R2OS2CHART As Long = 1431
    Public Const FI_WINWORKSSS4 As Long = 1432
    Public Const FI_QUATTROPRO7NB As Long = 1433
    Public Const FI_QUATTROPRO7GR As Long = 1434
    Public Const FI_123R6 As Long = 1435
    Public Const FI_MACEXCEL4 As Long = 1436
    Public Const FI_MACEXCEL5 As Long = 1437
    Public Const FI_EXCEL97 As Long = 1438
    Public Const FI_EXCEL3WORKBOOK As Long = 1439
    Public Const FI_EXCEL4WORKBOOK As Long = 1440
    Public Const FI_MACEXCEL4WORKBOOK As Long = 1441
    Public Const FI_REGMACEXCEL4WB As Long = 1442
    Public Const FI_123R9 As Long = 1443
    Public Const FI_QUATTROPRO8 As Long = 1444
    Public Const FI_QUATTROPRO9NB As Long = 1445
    Public Const FI_EXCEL2000 As Long = 1446
    Public Const FI_QUATTROPRO10NB As Long = 1447
    Public Const FI_EXCEL2002 As Long = 1448
    Public Const FI_STAROFFICECALC52 As Long = 1449
    Public Const FI_QUATTROPRO11NB As Long = 1450
    Public Const FI_EXCEL2003 As Long = 1451
    Public Const FI_STAROFFICECALC6 As Long = 1452
    Public Const FI_QUATTROPRO12NB As Long = 1453
    Public Const FI_STAROFFICECALC8 As Long = 1454
    Public Const FI_EXCEL2007 As Long = 1455
    Public Const FI_ENCRYPTED_EXCEL2007 As Long = 1456
    Public Const FI_EXCEL2007_BINARY As Long = 1457
    Public Const FI_DRM_EXCEL As Long = 1458
    Public Const FI_DRM_EXCEL2007 As Long = 1459
    Public Const FI_MSWORKSSS6 As Long = 1460
    Public Const FI_OPENOFFICECALC1 As Long = 1461
    Public Const FI_OPENOFFICECALC2 As Long = 1462
    Public Const FI_SYMPHONYSPREADSHEET As Long = 1463
    Public Const FI_EXCELTEMPLATE2007 As Long = 1464
    Public Const FI_EXCEL2007_MACRO As Long = 1465
    Public Const FI_EXCELTEMPLATE2007_MACRO As Long = 1466
    Public Const FI_EXCELXML2003 As Long = 1467
    Public Const FI_OPENOFFICECALC3 As Long = 1468
    Public Const FI_QUATTROPROX4NB As Long = 1469
    Public Const FI_ENCRYPTED_EXCEL2007_BINARY As Long = 1470
    Public Const FI_EXCEL2007_ADDINMACRO As Long = 1471
    Public Const FI_DIFSS As Long = 1472
    Public Const FI_STAROFFICECALC9 As Long = 1473
    Public Const FI_ORACLEOPENOFFICECALC3 As Long = 1474
    Public Const FI_KINGSOFTSPREADSHEETS As Long = 1475
    Public Const FI_EXCEL2010 As Long = 1476
    Public Const FI_EXCEL2010_MACRO As Long = 1477
    Public Const FI_EXCELTEMPLATE2010 As Long = 1478
    Public Const FI_EXCELTEMPLATE2010_MACRO As Long = 1479
    Public Const FI_EXCEL2010_ADDINMACRO As Long = 1480
    Public Const FI_EXCEL2010_BINARY As Long = 1481
    Public Const FI_ENCRYPTED_EXCEL2010 As Long = 1482
    Public Const FI_ENCRYPTED_EXCEL2010_BINARY As Long = 1483
    Public Const FI_QUATTROPROX5NB As Long = 1484
    Public Const FI_IWORK_NUMBERS As Long = 1485
    Public Const FI_IWORK_NUMBERS_PREVIEW As Long = 1486
    Public Const FI_EXCELXML2007 As Long = 1487
    Public Const FI_EXCEL2013 As Long = 1488
    Public Const FI_EXCEL2013_MACRO As Long = 1489
    Public Const FI_EXCELTEMPLATE2013 As Long = 1490
    Public Const FI_EXCELTEMPLATE2013_MACRO As Long = 1491
    Public Const FI_EXCEL2013_ADDINMACRO As Long = 1492
    Public Const FI_EXCEL2013_BINARY As Long = 1493


    ''' <summary>
    ''' The band from 1500 to 1647 is complete except for 1519, which has no name, and it is
    ''' declared in numeric order.
    ''' </summary>
    Public Const FI_BMP As Long = 1500
    Public Const FI_TIFF As Long = 1501
    Public Const FI_PCX As Long = 1502
    Public Const FI_GIF As Long = 1503
    Public Const FI_EPSTIFF As Long = 1504
    Public Const FI_CCITTGRP3 As Long = 1505
    Public Const FI_MACPICT2 As Long = 1506
    Public Const FI_WPG As Long = 1507
    Public Const FI_WINDOWSMETA As Long = 1508
    Public Const FI_LOTUSPIC As Long = 1509
    Public Const FI_MACPICT1 As Long = 1510
    Public Const FI_AMIDRAW As Long = 1511
    Public Const FI_TARGA As Long = 1512
    Public Const FI_GEMIMG As Long = 1513
    Public Const FI_OS2DIB As Long = 1514
    Public Const FI_WINDOWSICON As Long = 1515
    Public Const FI_WINDOWSCURSOR As Long = 1516
    Public Const FI_MICROGRAFX As Long = 1517
    Public Const FI_MACPAINT As Long = 1518
    Public Const FI_CORELDRAW2 As Long = 1520
    Public Const FI_CORELDRAW3 As Long = 1521
    Public Const FI_HPGL As Long = 1522
    Public Const FI_HARVARDDOS3 As Long = 1523
    Public Const FI_HARVARDDOS2 As Long = 1524
    Public Const FI_HARVARDDOS3PRS As Long = 1525
    Public Const FI_FREELANCE As Long = 1526
    Public Const FI_WPG2 As Long = 1527
    Public Const FI_CGM As Long = 1528
    Public Const FI_EXCELCHART As Long = 1529
    Public Const FI_EXCEL3CHART As Long = 1530
    Public Const FI_EXCEL4CHART As Long = 1531
    Public Const FI_CANDY4 As Long = 1532
    Public Const FI_HANAKO1 As Long = 1533
    Public Const FI_HANAKO2 As Long = 1534
    Public Const FI_JPEGFIF As Long = 1535
    Public Const FI_EXCEL5CHART As Long = 1536
    Public Const FI_CORELDRAW4 As Long = 1537
    Public Const FI_POWERPOINT4 As Long = 1538
    Public Const FI_DCX As Long = 1539
    Public Const FI_POWERPOINT3 As Long = 1540
    Public Const FI_CORELDRAW5 As Long = 1541
    Public Const FI_OS2METAFILE As Long = 1542
    Public Const FI_POWERPOINT7 As Long = 1543
    Public Const FI_DXFA As Long = 1544
    Public Const FI_DXFB As Long = 1545
    Public Const FI_DXB As Long = 1546
    Public Const FI_FREELANCE3 As Long = 1547
    Public Const FI_POWERPOINTMAC3 As Long = 1548
    Public Const FI_POWERPOINTMAC4 As Long = 1549
    Public Const FI_PRESENTATIONS As Long = 1550
    Public Const FI_OS2WARPBMP As Long = 1551
    Public Const FI_AUTOCADDWG12 As Long = 1552
    Public Const FI_AUTOCADDWG13 As Long = 1553
    Public Const FI_ILLUSTRATOR As Long = 1554
    Public Const FI_PRESENTATIONS7 As Long = 1555
    Public Const FI_WPG7 As Long = 1556
    Public Const FI_PDF As Long = 1557
    Public Const FI_FRAMEMAKER As Long = 1558
    Public Const FI_SUNRASTER As Long = 1559
    Public Const FI_AUTOSHADE As Long = 1560
    Public Const FI_KODAKPCD As Long = 1561
    Public Const FI_EXTPOWERPOINT4 As Long = 1562
    Public Const FI_EXTPOWERPOINTMAC4 As Long = 1563
    Public Const FI_ENHWINDOWSMETA As Long = 1564
    Public Const FI_GEM As Long = 1565
    Public Const FI_POWERPOINTMACB3 As Long = 1566
    Public Const FI_POWERPOINTMACB4 As Long = 1567
    Public Const FI_HARVARDWINDOWS As Long = 1568
    Public Const FI_IGES As Long = 1569
    Public Const FI_IBMPIF As Long = 1570
    Public Const FI_XBITMAP As Long = 1571
    Public Const FI_XPIXMAP As Long = 1572
    Public Const FI_CALSRASTER As Long = 1573
    Public Const FI_PNG As Long = 1574
    Public Const FI_XDUMP As Long = 1575
    Public Const FI_CORELDRAWCLIPART As Long = 1576
    Public Const FI_HPGALLERY As Long = 1577
    Public Const FI_GDF As Long = 1578
    Public Const FI_DESIGNER As Long = 1579
    Public Const FI_POSTSCRIPT As Long = 1580
    Public Const FI_POWERPOINT97 As Long = 1581
    Public Const FI_CORELDRAW6 As Long = 1582
    Public Const FI_CORELDRAW7 As Long = 1583
    Public Const FI_PDFMACBIN As Long = 1584
    Public Const FI_AUTOCADDWG As Long = 1585
    Public Const FI_VISIO4 As Long = 1586
    Public Const FI_AUTOCADDWG14 As Long = 1587
    Public Const FI_PBM As Long = 1588
    Public Const FI_PGM As Long = 1589
    Public Const FI_PPM As Long = 1590
    Public Const FI_ADOBEPHOTOSHOP As Long = 1591
    Public Const FI_POWERPOINT9597 As Long = 1592
    Public Const FI_PAINTSHOPPRO As Long = 1593
    Public Const FI_FLASHPIX As Long = 1594
    Public Const FI_VISIO5 As Long = 1595
    Public Const FI_CORELDRAW8 As Long = 1596
    Public Const FI_VISIO6 As Long = 1597
    Public Const FI_CORELDRAW9 As Long = 1598
    Public Const FI_PROGRESSIVEJPEG As Long = 1599
    Public Const FI_POWERPOINT2000 As Long = 1600
    Public Const FI_DGN As Long = 1601
    Public Const FI_BMP5 As Long = 1602
    Public Const FI_WBMP As Long = 1603
    Public Const FI_MIFFG As Long = 1604
    Public Const FI_POWERPOINT2 As Long = 1605
    Public Const FI_WPG10 As Long = 1606
    Public Const FI_VISIO3 As Long = 1607
    Public Const FI_DESIGNER7 As Long = 1608
    Public Const FI_PDFIMAGE As Long = 1609
    Public Const FI_STAROFFICEIMPRESS52 As Long = 1610
    Public Const FI_ILLUSTRATOR9 As Long = 1611
    Public Const FI_AUTOCADDWG2000 As Long = 1612
    Public Const FI_AUTOCADDWG2DOT5 As Long = 1613
    Public Const FI_AUTOCADDWG2DOT6 As Long = 1614
    Public Const FI_AUTOCADDWG9 As Long = 1615
    Public Const FI_AUTOCADDWG10 As Long = 1616
    Public Const FI_QUARKEXP_MAC30 As Long = 1617
    Public Const FI_QUARKEXP_MAC31 As Long = 1618
    Public Const FI_QUARKEXP_MAC32 As Long = 1619
    Public Const FI_QUARKEXP_MAC33 As Long = 1620
    Public Const FI_QUARKEXP_MAC40 As Long = 1621
    Public Const FI_QUARKEXP_WIN33 As Long = 1622
    Public Const FI_QUARKEXP_WIN40 As Long = 1623
    Public Const FI_QUARKEXP_WIN50 As Long = 1624
    Public Const FI_EXPORTIMAGE As Long = 1625
    Public Const FI_STAROFFICEDRAW6 As Long = 1626
    Public Const FI_STAROFFICEIMPRESS6 As Long = 1627
    Public Const FI_JBIG2 As Long = 1628
    Public Const FI_CORELDRAW10 As Long = 1629
    Public Const FI_CORELDRAW11 As Long = 1630
    Public Const FI_VISIO2003 As Long = 1631
    Public Const FI_STAROFFICEDRAW8 As Long = 1632
    Public Const FI_STAROFFICEIMPRESS8 As Long = 1633
    Public Const FI_AUTOCADDWG2004 As Long = 1634
    Public Const FI_POWERPOINT2007 As Long = 1635
    Public Const FI_MICROSOFT_XPS As Long = 1636
    Public Const FI_ENCRYPTED_PPT2007 As Long = 1637
    Public Const FI_AUTOCADDWG2007 As Long = 1638
    Public Const FI_OS2V2BMP As Long = 1639
    Public Const FI_SVM As Long = 1640
    Public Const FI_EFAX As Long = 1641
    Public Const FI_DRM_POWERPOINT As Long = 1642
    Public Const FI_DRM_POWERPOINT2007 As Long = 1643
    Public Const FI_AUTODESK_DWF As Long = 1644
    Public Const FI_CORELDRAW12 As Long = 1645
    Public Const FI_JPEG2000 As Long = 1646
    Public Const FI_ADOBEINDESIGN As Long = 1647

    ''' <summary>
    ''' The band from 2200 to 2243 has no holes, but 2218 to 2220 are declared in the order 2218,
    ''' 2220, 2219. The set of values is still complete.
    ''' </summary>
    Public Const FI_AUTOCADDWG2008 As Long = 2200
    Public Const FI_PUBLISHER2003 As Long = 2201
    Public Const FI_PUBLISHER2007 As Long = 2202
    Public Const FI_OPENOFFICEIMPRESS1 As Long = 2203
    Public Const FI_OPENOFFICEIMPRESS2 As Long = 2204
    Public Const FI_SYMPHONYPRESENTATION As Long = 2205
    Public Const FI_OPENOFFICEDRAW1 As Long = 2206
    Public Const FI_OPENOFFICEDRAW2 As Long = 2207
    Public Const FI_POWERPOINTTEMPLATE2007 As Long = 2208
    Public Const FI_POWERPOINT2007_MACRO As Long = 2209
    Public Const FI_POWERPOINTTEMPLATE2007_MACRO As Long = 2210
    Public Const FI_POWERPOINTSLIDESHOW2007 As Long = 2211
    Public Const FI_POWERPOINTSLIDESHOW2007_MACRO As Long = 2212
    Public Const FI_RPIX As Long = 2213
    Public Const FI_OPENOFFICEIMPRESS3 As Long = 2214
    Public Const FI_OPENOFFICEDRAW3 As Long = 2215
    Public Const FI_PRESENTATIONS_X4 As Long = 2216
    Public Const FI_ACCESSSNAPSHOT As Long = 2217
    Public Const FI_STAROFFICEIMPRESS9 As Long = 2218
    Public Const FI_ORACLEOPENOFFICEIMPRESS3 As Long = 2220
    Public Const FI_STAROFFICEDRAW9 As Long = 2219
    Public Const FI_ORACLEOPENOFFICEDRAW3 As Long = 2221
    Public Const FI_POWERPOINT2010 As Long = 2222
    Public Const FI_POWERPOINTTEMPLATE2010 As Long = 2223
    Public Const FI_POWERPOINTTEMPLATE2010_MACRO As Long = 2224
    Public Const FI_POWERPOINTSLIDESHOW2010 As Long = 2225
    Public Const FI_POWERPOINT2010_MACRO As Long = 2226
    Public Const FI_POWERPOINTSLIDESHOW2010_MACRO As Long = 2227
    Public Const FI_ENCRYPTED_PPT2010 As Long = 2228
    Public Const FI_AUTOCADDWG2010 As Long = 2229
    Public Const FI_PRESENTATIONS_X5 As Long = 2230
    Public Const FI_IWORK_KEYNOTE As Long = 2231
    Public Const FI_IWORK_KEYNOTE_PREVIEW As Long = 2232
    Public Const FI_SVG As Long = 2233
    Public Const FI_AUTODESK_DWF_ARCHIVED As Long = 2234
    Public Const FI_POWERPOINT2013 As Long = 2235
    Public Const FI_POWERPOINTTEMPLATE2013 As Long = 2236
    Public Const FI_POWERPOINTTEMPLATE2013_MACRO As Long = 2237
    Public Const FI_POWERPOINTSLIDESHOW2013 As Long = 2238
    Public Const FI_POWERPOINT2013_MACRO As Long = 2239
    Public Const FI_POWERPOINTSLIDESHOW2013_MACRO As Long = 2240
    Public Const FI_OFFICETHEME As Long = 2241
    Public Const FI_ADOBEPHOTOSHOP_PSB As Long = 2242
    Public Const FI_DICOM As Long = 2243

    'phase out
    Public Const FI_JPEG2000MJ2 As Long = 1649
    Public Const FI_WPINFORMS1 As Long = 1650
    Public Const FI_SNAPSHOTTEXT As Long = 1651
    Public Const FI_SNAPSHOTBMP As Long = 1652
    Public Const FI_ICF As Long = 1653
    Public Const FI_ESCHER As Long = 1654
    ''' <summary>
    ''' The band from 1700 runs to 1728 with no holes but carries 30 names, because 1704 is named
    ''' twice.
    ''' </summary>
    Public Const FI_RIFFWAVE As Long = 1700
    Public Const FI_RIFFAVI As Long = 1701
    Public Const FI_MIDI As Long = 1702
    Public Const FI_DIRECTOR As Long = 1703
    ''' <summary>
    ''' This constant and the next both equal 1704, so an identifier of 1704 maps back to two names.
    ''' A Select Case listing them as separate cases only ever runs the first.
    ''' </summary>
    Public Const FI_FLASH6 As Long = 1704
    Public Const FI_FLASH As Long = 1704
    Public Const FI_QUICKTIME As Long = 1705
    Public Const FI_MP3_ID31 As Long = 1706
    Public Const FI_MP3_ID32 As Long = 1707
    Public Const FI_ID31 As Long = 1708
    Public Const FI_ID32 As Long = 1709
    Public Const FI_MP3 As Long = 1710
    Public Const FI_MPGAV1L1 As Long = 1711
    Public Const FI_MPGAV1L2 As Long = 1712
    Public Const FI_MPGAV2L1 As Long = 1713
    Public Const FI_MPGAV2L2 As Long = 1714
    Public Const FI_MPGAV2L3 As Long = 1715
    Public Const FI_ASF As Long = 1716
    Public Const FI_WMV As Long = 1717
    Public Const FI_WMA As Long = 1718
    Public Const FI_DVR_MS As Long = 1719
    Public Const FI_REALMEDIA As Long = 1720
    Public Const FI_MPEG1 As Long = 1721
    Public Const FI_MPEG2 As Long = 1722
    Public Const FI_ISOBASEMEDIAFILE As Long = 1723
    Public Const FI_MPEG4 As Long = 1724
    Public Const FI_MPEG7 As Long = 1725
    Public Const FI_RIFF As Long = 1726
    Public Const FI_FLASH9 As Long = 1727
    Public Const FI_FLASH10 As Long = 1728

    ''' <summary>
    ''' The 1800 to 1829 band is declared out of order and has three entries from the 2000 range
    ''' (2015 to 2017) in its middle. Its own values still cover every number from 1800 to 1829, and
    ''' 1824 is named twice.
    ''' </summary>
    Public Const FI_EXECUTABLE As Long = 1800
    Public Const FI_COM As Long = 1801
    Public Const FI_ZIP As Long = 1802
    Public Const FI_ZIPEXE As Long = 1803
    Public Const FI_ARC As Long = 1804
    Public Const FI_BINDER As Long = 1805
    Public Const FI_UNIXCOMP As Long = 1806
    Public Const FI_TAR As Long = 1807
    Public Const FI_ENVOY As Long = 1808
    Public Const FI_QUICKFINDER As Long = 1809
    Public Const FI_WINCLIPFILE As Long = 1810
    Public Const FI_ENVOY7 As Long = 1811
    Public Const FI_STUFFIT As Long = 1812
    Public Const FI_LZH As Long = 1813
    Public Const FI_LZH_SFX As Long = 1814
    Public Const FI_GZIP As Long = 1815
    Public Const FI_JAVACLASS As Long = 1816
    Public Const FI_MBOX As Long = 1817
    Public Const FI_NSF6 As Long = 1818
    Public Const FI_ENCRYPTED_UNKNOWNMSFTOFFICEDOC As Long = 1819
    Public Const FI_MSCAB As Long = 1820
    Public Const FI_RAR As Long = 1821
    Public Const FI_RAREXE As Long = 1822
    Public Const FI_MICROSOFTINFOPATH As Long = 1823
    Public Const FI_DXL_MAILARCHIVE As Long = 2015
    Public Const FI_DXL_MAILMESSAGE As Long = 2016
    Public Const FI_DXL_GENERIC As Long = 2017
    ''' <summary>
    ''' The value 1824 is given here and again two declarations below, so an identifier of 1824
    ''' cannot be turned back into a single name.
    ''' </summary>
    Public Const FI_ONENOTE2007 As Long = 1824
    Public Const FI_WPL As Long = 1825
    Public Const FI_MSONENOTEPACKAGE As Long = 1824
    Public Const FI_MSONENOTETOC As Long = 1828
    Public Const FI_MSONENOTE As Long = 1829
    Public Const FI_7Z As Long = 1826
    Public Const FI_7ZEXE As Long = 1827

    ''' <summary>
    ''' The band from 2400 to 2406 is short, complete and in order. The two constants declared after
    ''' it hold much lower values, 1998 and 1999.
    ''' </summary>
    Public Const FI_WIN_EXPLORERCMD As Long = 2400
    Public Const FI_WIN_SHORTCUT As Long = 2401
    Public Const FI_WINDOWSHELP As Long = 2402
    Public Const FI_WIN_COMPILEDHELP As Long = 2403
    Public Const FI_TRUETYPEFONT As Long = 2404
    Public Const FI_TRUETYPECOLLECTION As Long = 2405
    Public Const FI_TRUETYPEFONT_MAC As Long = 2406
    ''' <summary>
    ''' FI_NONE (1998) and FI_UNKNOWN (1999) are different values, and neither is 0. An unassigned
    ''' Long is therefore neither of them and has to be checked for separately.
    ''' </summary>
    Public Const FI_NONE As Long = 1998
    Public Const FI_UNKNOWN As Long = 1999

    ''' <summary>
    ''' The values from 2004 to 2031 are sparse: 2004 to 2008, 2010, 2012, 2030 and 2031. The three
    ''' values 2015 to 2017 also fall in this numeric range, although they are declared in the 1800
    ''' band.
    ''' </summary>
    Public Const FI_XML_FLEXIONDOC4 As Long = 2004
    Public Const FI_XML_FLEXIONDOC5 As Long = 2005
    Public Const FI_XML_FLEXIONDOC5_1 As Long = 2006
    Public Const FI_XML_DXL As Long = 2007
    Public Const FI_XML_FLEXIONDOC5_2 As Long = 2008
    Public Const FI_XML_ADOBEINX As Long = 2010
    Public Const FI_XML_VISIO As Long = 2012
    Public Const FI_XML_FLEXIONDOC5_3 As Long = 2030
    Public Const FI_XML_OPENDOCUMENT_1_0 As Long = 2031

    ''' <summary>
    ''' The band from 4000 to 4132 has holes at exactly 4019, 4020, 4081 and 4099, so it holds 129
    ''' names rather than 133.
    ''' </summary>
    Public Const FI_ASCII As Long = 4000
    Public Const FI_HEX As Long = 4001
    Public Const FI_ANSI As Long = 4002
    Public Const FI_UNICODE As Long = 4003
    Public Const FI_ASCII8 As Long = 4004
    Public Const FI_ANSI8 As Long = 4005
    Public Const FI_DONTVIEW As Long = 4006
    Public Const FI_MAC As Long = 4007
    Public Const FI_MAC8 As Long = 4008
    Public Const FI_SHIFTJIS As Long = 4009
    Public Const FI_CHINESEGB As Long = 4010
    Public Const FI_HANGEUL As Long = 4011
    Public Const FI_CHINESEBIG5 As Long = 4012
    Public Const FI_LATIN2 As Long = 4013
    Public Const FI_JAPANESE_EUC As Long = 4014
    Public Const FI_HEBREW_OLDCODE As Long = 4015
    Public Const FI_HEBREW_PC8 As Long = 4016
    Public Const FI_HEBREW_E0 As Long = 4017
    Public Const FI_HEBREW_WINDOWS As Long = 4018
    Public Const FI_ARABIC_WINDOWS As Long = 4021
    Public Const FI_7BITTEXT As Long = 4022
    Public Const FI_JAPANESE_JIS As Long = 4023
    Public Const FI_CENTRALEU_1250 As Long = 4024
    Public Const FI_UTF8 As Long = 4025
    ''' <summary>
    ''' The FI_EBCDIC_n identifiers (4026 to 4037) are a separate number space from the CS_EBCDIC_n
    ''' character sets. FI_EBCDIC_37 is 4026 while CS_EBCDIC_37 is 1076166912, so the two cannot be
    ''' substituted for each other. This list also has 870 and 871, which have no CS_ counterpart,
    ''' and lacks the CS_ entries 274 and 282.
    ''' </summary>
    Public Const FI_EBCDIC_37 As Long = 4026
    Public Const FI_EBCDIC_273 As Long = 4027
    Public Const FI_EBCDIC_277 As Long = 4028
    Public Const FI_EBCDIC_278 As Long = 4029
    Public Const FI_EBCDIC_280 As Long = 4030
    Public Const FI_EBCDIC_284 As Long = 4031
    Public Const FI_EBCDIC_285 As Long = 4032
    Public Const FI_EBCDIC_297 As Long = 4033
    Public Const FI_EBCDIC_500 As Long = 4034
    Public Const FI_EBCDIC_870 As Long = 4035
    Public Const FI_EBCDIC_871 As Long = 4036
    Public Const FI_EBCDIC_1026 As Long = 4037
    ''' <summary>
    ''' Each FI_HTML_EBCDIC_n is exactly 12 above FI_EBCDIC_n; for example, FI_EBCDIC_37 = 4026 and
    ''' FI_HTML_EBCDIC_37 = 4038, and FI_EBCDIC_1026 = 4037 gives FI_HTML_EBCDIC_1026 = 4049.
    ''' </summary>
    Public Const FI_HTML_EBCDIC_37 As Long = 4038
    Public Const FI_HTML_EBCDIC_273 As Long = 4039
    Public Const FI_HTML_EBCDIC_277 As Long = 4040
    Public Const FI_HTML_EBCDIC_278 As Long = 4041
    Public Const FI_HTML_EBCDIC_280 As Long = 4042
    Public Const FI_HTML_EBCDIC_284 As Long = 4043
    Public Const FI_HTML_EBCDIC_285 As Long = 4044
    Public Const FI_HTML_EBCDIC_297 As Long = 4045
    Public Const FI_HTML_EBCDIC_500 As Long = 4046
    Public Const FI_HTML_EBCDIC_870 As Long = 4047
    Public Const FI_HTML_EBCDIC_871 As Long = 4048
    Public Const FI_HTML_EBCDIC_1026 As Long = 4049
    ''' <summary>
    ''' The encoded-content identifiers come in TEXT/PART pairs from 4050 to 4057. In each pair, the
    ''' TEXT entry is the even value and the PART entry is one above it.
    ''' </summary>
    Public Const FI_UUENCODEDTEXT As Long = 4050
    Public Const FI_UUENCODEDPART As Long = 4051
    Public Const FI_XXENCODEDTEXT As Long = 4052
    Public Const FI_XXENCODEDPART As Long = 4053
    Public Const FI_YENCODEDTEXT As Long = 4054
    Public Const FI_YENCODEDPART As Long = 4055
    Public Const FI_BINHEXENCODEDTEXT As Long = 4056
    Public Const FI_BINHEXENCODEDPART As Long = 4057
    Public Const FI_ARABIC_ASMO708 As Long = 4058
    Public Const FI_ARABIC_DOS As Long = 4059
    Public Const FI_ARABIC_ISO As Long = 4060
    Public Const FI_ARABIC_MAC As Long = 4061
    Public Const FI_BALTIC_ISO As Long = 4062
    Public Const FI_BALTIC_WINDOWS As Long = 4063
    Public Const FI_CENTRALEUROPEAN_DOS As Long = 4064
    Public Const FI_CENTRALEUROPEAN_ISO As Long = 4065
    Public Const FI_CENTRALEUROPEAN_MAC As Long = 4066
    Public Const FI_CENTRALEUROPEAN_WINDOWS As Long = 4067
    Public Const FI_CHINESESIMPLIFIED_WINDOWS As Long = 4068
    Public Const FI_CHINESETRADITIONAL_WINDOWS As Long = 4069
    Public Const FI_CYRILLIC_DOS As Long = 4070
    Public Const FI_CYRILLIC_ISO As Long = 4071
    Public Const FI_CYRILLIC_KOI8R As Long = 4072
    Public Const FI_CYRILLIC_MAC As Long = 4073
    Public Const FI_CYRILLIC_WINDOWS As Long = 4074
    Public Const FI_GREEK_ISO As Long = 4075
    Public Const FI_GREEK_MAC As Long = 4076
    Public Const FI_GREEK_WINDOWS As Long = 4077
    Public Const FI_HEBREW_DOS As Long = 4078
    Public Const FI_HEBREW_ISO_VISUAL As Long = 4079
    Public Const FI_JAPANESE_MAC As Long = 4080
    Public Const FI_KOREAN_JOHAB As Long = 4082
    Public Const FI_KOREAN_WINDOWS As Long = 4083
    Public Const FI_RUSSIAN_DOS As Long = 4084
    Public Const FI_THAI_WINDOWS As Long = 4085
    Public Const FI_TURKISH_DOS As Long = 4086
    Public Const FI_TURKISH_ISO As Long = 4087
    Public Const FI_TURKISH_MAC As Long = 4088
    Public Const FI_TURKISH_WINDOWS As Long = 4089
    Public Const FI_VIETNAMESE_WINDOWS As Long = 4090
    Public Const FI_WESTERNEUROPEAN_ISO As Long = 4091
    Public Const FI_WESTERNEUROPEAN_MAC As Long = 4092
    Public Const FI_WESTERNEUROPEAN_WINDOWS As Long = 4093
    ''' <summary>
    ''' The FI_HTML_ names from 4094 onward keep no fixed distance from their plain counterparts.
    ''' FI_HTML_ARABIC_ASMO708 - FI_ARABIC_ASMO708 = 4094 - 4058 = 36, but FI_HTML_BALTIC_WINDOWS -
    ''' FI_BALTIC_WINDOWS = 4100 - 4063 = 37, and 4099 is unnamed. Each HTML_ value has to be looked
    ''' up by name.
    ''' </summary>
    Public Const FI_HTML_ARABIC_ASMO708 As Long = 4094
    Public Const FI_HTML_ARABIC_DOS As Long = 4095
    Public Const FI_HTML_ARABIC_ISO As Long = 4096
    Public Const FI_HTML_ARABIC_MAC As Long = 4097
    Public Const FI_HTML_ARABIC_WINDOWS As Long = 4098
    Public Const FI_HTML_BALTIC_WINDOWS As Long = 4100
    Public Const FI_HTML_CENTRALEUROPEAN_DOS As Long = 4101
    Public Const FI_HTML_CENTRALEUROPEAN_ISO As Long = 4102
    Public Const FI_HTML_CENTRALEUROPEAN_MAC As Long = 4103
    Public Const FI_HTML_CENTRALEUROPEAN_WINDOWS As Long = 4104
    Public Const FI_HTML_CHINESESIMPLIFIED_EUC As Long = 4105
    Public Const FI_HTML_CHINESESIMPLIFIED_WINDOWS As Long = 4106
    Public Const FI_HTML_CHINESETRADITIONAL_WINDOWS As Long = 4107
    Public Const FI_HTML_CYRILLIC_DOS As Long = 4108
    Public Const FI_HTML_CYRILLIC_ISO As Long = 4109
    Public Const FI_HTML_CYRILLIC_KOI8R As Long = 4110
    Public Const FI_HTML_CYRILLIC_MAC As Long = 4111
    Public Const FI_HTML_CYRILLIC_WINDOWS As Long = 4112
    Public Const FI_HTML_GREEK_ISO As Long = 4113
    Public Const FI_HTML_GREEK_MAC As Long = 4114
    Public Const FI_HTML_GREEK_WINDOWS As Long = 4115
    Public Const FI_HTML_HEBREW_DOS As Long = 4116
    Public Const FI_HTML_HEBREW_ISO_VISUAL As Long = 4117
    Public Const FI_HTML_HEBREW_WINDOWS As Long = 4118
    Public Const FI_HTML_JAPANESE_MAC As Long = 4119
    Public Const FI_HTML_JAPANESE_SHIFTJIS As Long = 4120
    Public Const FI_HTML_KOREAN_JOHAB As Long = 4121
    Public Const FI_HTML_KOREAN_WINDOWS As Long = 4122
    Public Const FI_HTML_RUSSIAN_DOS As Long = 4123
    Public Const FI_HTML_THAI_WINDOWS As Long = 4124
    Public Const FI_HTML_TURKISH_DOS As Long = 4125
    Public Const FI_HTML_TURKISH_ISO As Long = 4126
    Public Const FI_HTML_TURKISH_MAC As Long = 4127
    Public Const FI_HTML_TURKISH_WINDOWS As Long = 4128
    Public Const FI_HTML_VIETNAMESE_WINDOWS As Long = 4129
    Public Const FI_HTML_WESTERNEUROPEAN_ISO As Long = 4130
    Public Const FI_HTML_WESTERNEUROPEAN_MAC As Long = 4131
    Public Const FI_HTML_WESTERNEUROPEAN_WINDOWS As Long = 4132

    ''' <summary>
    ''' The band from 5000 to 5015 is complete and in order, with sixteen names. It is the highest
    ''' FI_ band, so every FI_ value in the module lies between 1000 and 5015.
    ''' </summary>
    Public Const FI_BINARYMETAFILE As Long = 5000
    Public Const FI_WPFWPG As Long = 5001
    Public Const FI_AMISNAPSHOT As Long = 5002
    Public Const FI_WORDSNAPSHOT As Long = 5003
    Public Const FI_BINARYMACPICT As Long = 5004
    Public Const FI_BINARYMETABMP As Long = 5005
    Public Const FI_BINARYMETAPICT As Long = 5006
    Public Const FI_WPFWORKSEMBED As Long = 5007
    Public Const FI_WPG2EMBED As Long = 5008
    Public Const FI_WINDOWSDIB As Long = 5009
    Public Const FI_WPG1EMBED As Long = 5010
    Public Const FI_GDSFEMBED As Long = 5011
    Public Const FI_WINBMPCOREINFO As Long = 5012
    Public Const FI_IAFBWEMBED As Long = 5013
    Public Const FI_IAFCOLOREMBED As Long = 5014
    Public Const FI_PICTEMBED As Long = 5015

End Module
