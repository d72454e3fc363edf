/*
 * Declares nothing but named numeric constants in one internal class, so there is no state, no
 * method and no order of calls to respect. Names sharing a prefix form a run, and within a run the
 * values are either plain codes, meant to be compared for equality, or distinct powers of two,
 * which can be ORed into one flag word and tested with a mask. The same small numbers recur in
 * many runs, and a few runs give two names to one value, so a number only has meaning together
 * with the run it came from. Every value is an int except the Mac character sets, which need uint.
 * Being const fields, the values are copied into the code in this assembly that uses them when
 * that code is compiled, so an edit here takes effect only after a rebuild.
 */
namespace SearchAnnoCS
{
    /// <summary>
    /// Constant definitions used with the Outside X control.
    /// </summary>
    internal class OutsideX
    {
        /// <summary>
        /// OIX_MAJORVERSION, OIX_MINORVERSION and OIX_DOTVERSION read together as 8.4.1. Because
        /// they are three separate ints, comparing with another version has to check major first,
        /// then minor, then dot. A single combined number would not order correctly: in 8.10.0
        /// against 8.4.1 the minor field decides, since 10 &gt; 4, before the dot field is looked
        /// at.
        /// </summary>
        public const int OIX_MAJORVERSION = 8;
        public const int OIX_MINORVERSION = 4;
        public const int OIX_DOTVERSION = 1;

        /// <summary>
        /// ADTYPE_NODATA is 0, the value an int field or array element holds before anything is
        /// assigned, so an unset variable already reads as ADTYPE_NODATA. The other two values are
        /// plain codes 1 and 2, not bits to combine.
        /// </summary>
        public const int ADTYPE_NODATA = 0;
        public const int ADTYPE_URL = 1;
        public const int ADTYPE_BOOKMARK = 2;

        /// <summary>
        /// The anti-alias values are 0 and 1. A setting that has never been assigned therefore
        /// equals SCCVW_ANTIALIAS_OFF.
        /// </summary>
        public const int SCCVW_ANTIALIAS_OFF = 0;
        public const int SCCVW_ANTIALIAS_ALL = 1;

        /// <summary>
        /// The sort codes start at 1, not 0, so a default int of 0 matches none of them. A switch
        /// over a sort value falls to its default branch until one of 1 through 4 is stored.
        /// </summary>
        public const int SCCVW_SORT_NONE = 1;
        public const int SCCVW_SORT_NAME = 2;
        public const int SCCVW_SORT_SIZE = 3;
        public const int SCCVW_SORT_DATE = 4;

        /// <summary>
        /// SCCVW_FITMODE_ORIGINAL and SCCVW_FITMODE_PIXELS are both 1, two names for one value. A
        /// switch cannot list both as case labels because the compiler rejects the duplicate, and a
        /// stored 1 cannot be turned back into one name rather than the other. The other fit modes
        /// run from 2 to 7 without a gap.
        /// </summary>
        public const int SCCVW_FITMODE_ORIGINAL = 1;
        public const int SCCVW_FITMODE_PIXELS = 1;
        public const int SCCVW_FITMODE_WINDOW = 2;
        public const int SCCVW_FITMODE_WINDOWHEIGHT = 3;
        public const int SCCVW_FITMODE_WINDOWWIDTH = 4;
        public const int SCCVW_FITMODE_STRETCHWINDOW = 5;
        public const int SCCVW_FITMODE_BEST = 6;
        public const int SCCVW_FITMODE_IMAGESIZE = 7;

        /// <summary>
        /// SCCVW_PRINTASPECT_SCALE and SCCVW_PRINTASPECT_ORIGINAL also share the value 1, so four
        /// print aspect names cover only three distinct values, 1 to 3. A matching name ending does
        /// not mean a matching number across runs: SCCVW_PRINTASPECT_IMAGESIZE is 3, while
        /// SCCVW_FITMODE_IMAGESIZE is 7.
        /// </summary>
        public const int SCCVW_PRINTASPECT_SCALE = 1;
        public const int SCCVW_PRINTASPECT_ORIGINAL = 1;
        public const int SCCVW_PRINTASPECT_STRETCH = 2;
        public const int SCCVW_PRINTASPECT_IMAGESIZE = 3;

        /// <summary>
        /// Each rotation value equals its angle in degrees, so angle arithmetic can use the
        /// constants directly. Stepping by adding 90 takes 270 to 360, which has no name, so a step
        /// must wrap with % 360 to land back on SCCVW_ROTATION_NONE (0). Only 0, 90, 180 and 270
        /// are named; an angle such as 45 matches nothing here.
        /// </summary>
        public const int SCCVW_ROTATION_NONE = 0;
        public const int SCCVW_ROTATION_90 = 90;
        public const int SCCVW_ROTATION_180 = 180;
        public const int SCCVW_ROTATION_270 = 270;

        /// <summary>
        /// Apart from the first, the clipboard capability values are distinct bits (1, 2 and 4), so
        /// one word can carry several at once. For example, SCCVW_CANCOPYTOCLIP |
        /// SCCVW_CANPASTEFROMCLIP = 5, and one bit is tested with (value &amp;
        /// SCCVW_CANPASTEFROMCLIP) != 0. SCCVW_NOTREADYCOPYTOCLIP is 0, the absence of every bit,
        /// so it can only be detected by equality; a mask test against 0 is never true.
        /// </summary>
        public const int SCCVW_NOTREADYCOPYTOCLIP = 0;
        public const int SCCVW_CANCOPYTOCLIP = 1;
        public const int SCCVW_CANCUTTOCLIP = 2;
        public const int SCCVW_CANPASTEFROMCLIP = 4;

        /// <summary>
        /// The table subformat values are consecutive codes 0 to 2, not bits. An unassigned int
        /// equals SCCVW_CLIPSUBFORMAT_TABLE.
        /// </summary>
        public const int SCCVW_CLIPSUBFORMAT_TABLE = 0;
        public const int SCCVW_CLIPSUBFORMAT_OPTIMIZEDTABS = 1;
        public const int SCCVW_CLIPSUBFORMAT_TABS = 2;

        /// <summary>
        /// The four database print fit values, 0 to 3, equal the first four SCCVW_SSPRINTFITMODE_
        /// values below, and the name endings match. The spreadsheet run goes on to SCALE (4) and
        /// FITTOPAGES (5), which have no database name here.
        /// </summary>
        public const int SCCVW_DBPRINTFITMODE_NOMAP = 0;
        public const int SCCVW_DBPRINTFITMODE_FITTOPAGE = 1;
        public const int SCCVW_DBPRINTFITMODE_FITTOWIDTH = 2;
        public const int SCCVW_DBPRINTFITMODE_FITTOHEIGHT = 3;

        /// <summary>
        /// CS_SYSTEMDEFAULT is 0, so a character set variable left at its default already equals
        /// it. The other CS_ values are opaque codes with no visible link to the number in their
        /// names; CS_DOS_437, for instance, is not 437. Compare them by name, and never build one
        /// from a code page number.
        /// </summary>
        public const int CS_SYSTEMDEFAULT = 0;
        /// <summary>
        /// The three Unicode values are consecutive, as are CS_UTF8 and CS_UTF7 just below. The run
        /// is ordered by name, not by value: CS_UTF8 (720907) is far smaller than CS_UNICODE
        /// (347078656).
        /// </summary>
        public const int CS_UNICODE = 347078656;
        public const int CS_BIGENDIAN_UNICODE = 347078657;
        public const int CS_LITTLEENDIAN_UNICODE = 347078658;
        public const int CS_UTF8 = 720907;
        public const int CS_UTF7 = 720908;
        public const int CS_ASCII = 268435712;
        /// <summary>
        /// The Unix Asian values are not in numeric order as declared. CS_UNIX_CHINESE_SIMPLE,
        /// listed last, falls in value between CS_UNIX_CHINESE_TRAD2 and CS_UNIX_KOREAN, and both
        /// Japanese entries are larger than every Chinese or Korean one. Any scan or sorted table
        /// must not rely on declaration order.
        /// </summary>
        public const int CS_UNIX_JAPANESE = 252444672;
        public const int CS_UNIX_JAPANESE_EUC = 252510208;
        public const int CS_UNIX_CHINESE_TRAD1 = 251854848;
        public const int CS_UNIX_CHINESE_EUC_TRAD1 = 252116992;
        public const int CS_UNIX_CHINESE_TRAD2 = 251920384;
        public const int CS_UNIX_CHINESE_EUC_TRAD2 = 252182528;
        public const int CS_UNIX_KOREAN = 252051456;
        public const int CS_UNIX_CHINESE_SIMPLE = 251985920;
        /// <summary>
        /// The EBCDIC values rise with the number in their names, from 37 at the bottom to 1026 at
        /// the top, but the steps between neighbours are uneven, so no formula turns one into the
        /// other. This run names 274 and 282, which the FI_EBCDIC_ run lacks. FI_EBCDIC_ names 870
        /// and 871, which have no CS_EBCDIC_ name.
        /// </summary>
        public const int CS_EBCDIC_37 = 1076166912;
        public const int CS_EBCDIC_273 = 1091633408;
        public const int CS_EBCDIC_274 = 1091698944;
        public const int CS_EBCDIC_277 = 1091895552;
        public const int CS_EBCDIC_278 = 1091961088;
        public const int CS_EBCDIC_280 = 1092092160;
        public const int CS_EBCDIC_282 = 1092223232;
        public const int CS_EBCDIC_284 = 1092354304;
        public const int CS_EBCDIC_285 = 1092419840;
        public const int CS_EBCDIC_297 = 1093206272;
        public const int CS_EBCDIC_500 = 1106510080;
        public const int CS_EBCDIC_1026 = 1140982016;
        /// <summary>
        /// Across the DOS and Windows runs the values rise with the number in the name, from
        /// CS_DOS_437 up to CS_WINDOWS_1257. Sorting these names by value therefore also sorts them
        /// by that number, but the gap between neighbours is not constant and cannot be used to
        /// compute a missing entry.
        /// </summary>
        public const int CS_DOS_437 = 297074944;
        public const int CS_DOS_737 = 316735744;
        public const int CS_DOS_850 = 324141312;
        public const int CS_DOS_852 = 324272384;
        public const int CS_DOS_855 = 324468992;
        public const int CS_DOS_857 = 324600064;
        public const int CS_DOS_860 = 324796672;
        public const int CS_DOS_861 = 324862208;
        public const int CS_DOS_863 = 324993280;
        public const int CS_DOS_865 = 325124352;
        public const int CS_DOS_866 = 325189888;
        public const int CS_DOS_869 = 325386496;
        public const int CS_WINDOWS_874 = 325714176;
        public const int CS_WINDOWS_932 = 329515008;
        public const int CS_WINDOWS_936 = 329777152;
        public const int CS_WINDOWS_949 = 330629120;
        public const int CS_WINDOWS_950 = 330694656;
        public const int CS_WINDOWS_1250 = 350355712;
        public const int CS_WINDOWS_1251 = 350421248;
        public const int CS_WINDOWS_1252 = 350486784;
        public const int CS_WINDOWS_1253 = 350552320;
        public const int CS_WINDOWS_1254 = 350617856;
        public const int CS_WINDOWS_1255 = 350683392;
        public const int CS_WINDOWS_1256 = 350748928;
        public const int CS_WINDOWS_1257 = 350814464;
        /// <summary>
        /// The ISO8859 parts 1 to 9 are consecutive, so CS_ISO8859_n equals CS_ISO8859_1 + (n - 1)
        /// for n from 1 to 9; for example, CS_ISO8859_5 = 524545 + 4 = 524549. No part above 9 is
        /// named, so n = 10 gives 524554, which matches no constant.
        /// </summary>
        public const int CS_ISO8859_1 = 524545;
        public const int CS_ISO8859_2 = 524546;
        public const int CS_ISO8859_3 = 524547;
        public const int CS_ISO8859_4 = 524548;
        public const int CS_ISO8859_5 = 524549;
        public const int CS_ISO8859_6 = 524550;
        public const int CS_ISO8859_7 = 524551;
        public const int CS_ISO8859_8 = 524552;
        public const int CS_ISO8859_9 = 524553;
        /// <summary>
        /// The Mac values exceed int.MaxValue (2147483647), which is why they are uint while every
        /// other character set is int. Putting one into an int needs unchecked((int)x), which gives
        /// a negative number. When an int is compared with one of these uint constants, C# widens
        /// both sides to long, so a negative int never equals, say, CS_MAC_ROMAN (2147483904). Keep
        /// such values in a uint, or cast both sides the same way.
        /// </summary>
        public const uint CS_MAC_ROMAN = 2147483904u;
        public const uint CS_MAC_CROATIAN = 2147549440u;
        public const uint CS_MAC_ROMANIAN = 2147614976u;
        public const uint CS_MAC_TURKISH = 2147680512u;
        public const uint CS_MAC_ICELANDIC = 2147746048u;
        public const uint CS_MAC_CYRILLIC = 2147811584u;
        public const uint CS_MAC_GREEK = 2147877120u;
        public const uint CS_MAC_CE = 2147942656u;
        public const uint CS_MAC_HEBREW = 2148073728u;
        public const uint CS_MAC_ARABIC = 2148139264u;
        public const uint CS_MAC_JAPANESE = 2148204544u;
        /// <summary>
        /// From here the character sets are int again. The three CS_BIDI_ values are consecutive,
        /// and so are CS_RUSSIAN_KOI8 and CS_JAPANESE_X0201, but the two runs are not adjacent to
        /// each other or to CS_HPROMAN8.
        /// </summary>
        public const int CS_HPROMAN8 = 538575104;
        public const int CS_BIDI_OLDCODE = 786689;
        public const int CS_BIDI_PC8 = 786690;
        public const int CS_BIDI_E0 = 786691;
        public const int CS_RUSSIAN_KOI8 = 655617;
        public const int CS_JAPANESE_X0201 = 655618;

        /// <summary>
        /// Each of the eleven SCCVW_DIALOG_ values is a distinct power of two, so any subset can be
        /// ORed into one flag word. They are declared out of numeric order, and 4 belongs to none
        /// of them. Setting all eleven gives 1 + 2 + 8 + 16 + 32 + 64 + 128 + 256 + 512 + 1024 +
        /// 2048 = 4091.
        /// </summary>
        public const int SCCVW_DIALOG_NOADDOPTIONSTOMENU = 8;
        public const int SCCVW_DIALOG_NOADDDISPLAYTOMENU = 16;
        public const int SCCVW_DIALOG_NOADDDOPRINTTOMENU = 128;
        public const int SCCVW_DIALOG_NOADDFONTZOOMTOMENU = 512;
        public const int SCCVW_DIALOG_NOADDPRINTTOMENU = 32;
        public const int SCCVW_DIALOG_NOADDCLIPBOARDTOMENU = 64;
        public const int SCCVW_DIALOG_NOADDDOCOPYTOMENU = 256;
        public const int SCCVW_DIALOG_NOADDSHOWFULLSCREEN = 1024;
        public const int SCCVW_DIALOG_NOHELP = 1;
        public const int SCCVW_DIALOG_NOMORE = 2;
        public const int SCCVW_DIALOG_NOADDHIDDENCELLSTOMENU = 2048;

        /// <summary>
        /// The view type codes run from 1 to 9 with no 0. An unset int is therefore no view type at
        /// all, not even SCCVWTYPE_NONE, which is 1.
        /// </summary>
        public const int SCCVWTYPE_NONE = 1;
        public const int SCCVWTYPE_UNKNOWN = 2;
        public const int SCCVWTYPE_WP = 3;
        public const int SCCVWTYPE_SS = 4;
        public const int SCCVWTYPE_DB = 5;
        public const int SCCVWTYPE_HEX = 6;
        public const int SCCVWTYPE_IMAGE = 7;
        public const int SCCVWTYPE_ARCHIVE = 8;
        public const int SCCVWTYPE_VECTOR = 9;

        /// <summary>
        /// The memory mode codes rise in the same order as the size limits in their trailing
        /// comments, so a test such as mode &gt;= SCCDOCUMENTMEMORYMODE_LARGE selects the two
        /// largest modes. The values are ranks 1 to 5, not sizes, so they cannot be scaled into a
        /// byte count.
        /// </summary>
        public const int SCCDOCUMENTMEMORYMODE_SMALLEST = 1; // (< 64K)
        public const int SCCDOCUMENTMEMORYMODE_SMALL = 2; // (< 256K)
        public const int SCCDOCUMENTMEMORYMODE_MEDIUM = 3; // (< 1024K)
        public const int SCCDOCUMENTMEMORYMODE_LARGE = 4; // (< 4096K)
        public const int SCCDOCUMENTMEMORYMODE_LARGEST = 5; // (>= 4096K)

        /// <summary>
        /// The bailout codes are declared roughly by name, not by number. Apart from
        /// SCCVW_BAILOUT_NODATATORENDER (83038), they lie between 65568 (MEMORY) and 65592
        /// (BADCREDENTIALS). That span contains unnamed numbers, 65577 and 65588 to 65591, so a
        /// range test accepts values that match no name here and also misses NODATATORENDER.
        /// </summary>
        public const int SCCVW_BAILOUT_BADFILE = 65572;
        public const int SCCVW_BAILOUT_DIVIDEBYZERO = 65582;
        public const int SCCVW_BAILOUT_EMPTYFILE = 65576;
        public const int SCCVW_BAILOUT_FILECHANGED = 65580;
        public const int SCCVW_BAILOUT_FILEOPENFAILED = 65570;
        public const int SCCVW_BAILOUT_FILTERTIMEOUT = 65587;
        public const int SCCVW_BAILOUT_GPFAULT = 65581;
        public const int SCCVW_BAILOUT_MEMORY = 65568;
        public const int SCCVW_BAILOUT_MISSINGELEMENT = 65571;
        public const int SCCVW_BAILOUT_NODATATORENDER = 83038;
        public const int SCCVW_BAILOUT_NOENGINE = 65585;
        public const int SCCVW_BAILOUT_NOFILTER = 65578;
        public const int SCCVW_BAILOUT_NOSUPPORTEDFILE = 65583;
        public const int SCCVW_BAILOUT_OTHEREXCEPTION = 65584;
        public const int SCCVW_BAILOUT_PROTECTEDFILE = 65573;
        public const int SCCVW_BAILOUT_STREAMBAIL = 65569;
        public const int SCCVW_BAILOUT_SUPFILEOPENFAILS = 65574;
        public const int SCCVW_BAILOUT_UNKNOWN = 65575;
        public const int SCCVW_BAILOUT_UNKNOWNNOTVIEWED = 65586;
        public const int SCCVW_BAILOUT_WRITEERROR = 65579;
        public const int SCCVW_BAILOUT_BADCREDENTIALS = 65592;

        /// <summary>
        /// The four OIX_ option values are the bits 1, 2, 4 and 8, so they combine with | into one
        /// word. All four together give 15, and value &amp; ~OIX_IGNOREPASSWORD removes one of them
        /// while keeping the rest.
        /// </summary>
        public const int OIX_ENABLEJPG = 1;
        public const int OIX_ENABLELZW = 2;
        public const int OIX_IGNOREPASSWORD = 4;
        public const int OIX_FILTER_REORDERED_BIDI = 8;

        /// <summary>
        /// Only one bit, 1, is named for this flag word; no other bit has a name here.
        /// </summary>
        public const int SCCOPT_FLAGS_ISODATETIMES = 1;

        /// <summary>
        /// The conditional comment versions IE5 to IE9 are single bits (1, 2, 4, 8 and 16), so
        /// several can be chosen together; IE6 | IE8, for example, gives 10. HTML_COND_COMMENT_NONE
        /// is 0, the absence of all of them and the value of an unset int.
        /// </summary>
        public const int HTML_COND_COMMENT_NONE = 0;
        public const int HTML_COND_COMMENT_IE5 = 1;
        public const int HTML_COND_COMMENT_IE6 = 2;
        public const int HTML_COND_COMMENT_IE7 = 4;
        public const int HTML_COND_COMMENT_IE8 = 8;
        public const int HTML_COND_COMMENT_IE9 = 16;
        /// <summary>
        /// HTML_COND_COMMENT_ALL is 65535, the sixteen low bits all set. It contains the five
        /// version bits above, which sum to 31, plus eleven bits with no name here, so
        /// (HTML_COND_COMMENT_ALL &amp; x) == x holds for any mix of the named versions.
        /// </summary>
        public const int HTML_COND_COMMENT_ALL = 65535;

        /// <summary>
        /// These two values are separate bits, so both can be set at once: SCCVW_ENGLISHUNITS |
        /// SCCVW_12HOURTIME = 3, and each is tested with its own mask.
        /// </summary>
        public const int SCCVW_ENGLISHUNITS = 1;
        public const int SCCVW_12HOURTIME = 2;

        /// <summary>
        /// SCCVW_REORDER_NOVALUE is 0, what an unset int holds. The other three are 1, 2 and 4, and
        /// no name covers 3, so a 3 matches none of these constants.
        /// </summary>
        public const int SCCVW_REORDER_NOVALUE = 0;
        public const int SCCVW_REORDER_NONE = 1;
        public const int SCCVW_REORDER_UNICODE = 2;
        public const int SCCVW_REORDER_FULL = 4;

        /// <summary>
        /// These values are 0, 2 and 3, and 1 is skipped. They overlap the SCCVW_REORDER_ numbers
        /// above: 2 is SCCVW_REORDER_UNICODE there and SCCUT_REORDER_UNICODE_LTOR here. If one
        /// variable held values from both runs, they could not be told apart.
        /// </summary>
        public const int SCCUT_REORDER_UNICODE_OFF = 0;
        public const int SCCUT_REORDER_UNICODE_LTOR = 2;
        public const int SCCUT_REORDER_UNICODE_RTOL = 3;

        /// <summary>
        /// SCCVW_SSPRINTDIRECTION_ACROSS is 0, so an unset direction reads as ACROSS, and DOWN is
        /// the only other named value.
        /// </summary>
        public const int SCCVW_SSPRINTDIRECTION_ACROSS = 0;
        public const int SCCVW_SSPRINTDIRECTION_DOWN = 1;
        public const int SCCVW_SSPRINTFITMODE_NOMAP = 0;
        public const int SCCVW_SSPRINTFITMODE_FITTOPAGE = 1;
        public const int SCCVW_SSPRINTFITMODE_FITTOWIDTH = 2;
        public const int SCCVW_SSPRINTFITMODE_FITTOHEIGHT = 3;
        /// <summary>
        /// SCALE (4) and FITTOPAGES (5) go beyond the 0 to 3 range shared with the database print
        /// fit modes. A spreadsheet fit value of 4 or 5 therefore has no database counterpart.
        /// </summary>
        public const int SCCVW_SSPRINTFITMODE_SCALE = 4;
        public const int SCCVW_SSPRINTFITMODE_FITTOPAGES = 5;

        public const int SCC_TIMEZONE_USENATIVE = 61440;

        /// <summary>
        /// The clipboard formats are single bits (1, 2, 128, 256, 512, 1024 and 65536), so several
        /// fit in one word; for example, SCCVW_CLIPFORMAT_TEXT | SCCVW_CLIPFORMAT_UNICODE = 65537.
        /// They are declared out of numeric order (WINMETAFILE 1024 comes before WINPALETTE 512).
        /// The bits 4 to 64 and 2048 to 32768 have no names here.
        /// </summary>
        public const int SCCVW_CLIPFORMAT_TEXT = 1;
        public const int SCCVW_CLIPFORMAT_RTF = 2;
        public const int SCCVW_CLIPFORMAT_UNICODE = 65536;
        public const int SCCVW_CLIPFORMAT_WINBITMAP = 128;
        public const int SCCVW_CLIPFORMAT_WINDIB = 256;
        public const int SCCVW_CLIPFORMAT_WINMETAFILE = 1024;
        public const int SCCVW_CLIPFORMAT_WINPALETTE = 512;

        /// <summary>
        /// The email header modes are codes, not bits: ALL is 0, STANDARD 1, NONE 2 and CUSTOM 3,
        /// so an unset int means SCCUT_WP_EMAILHEADERALL. ORing STANDARD with NONE gives 3, which
        /// is CUSTOM, so these values must not be combined.
        /// </summary>
        public const int SCCUT_WP_EMAILHEADERSTANDARD = 1;
        public const int SCCUT_WP_EMAILHEADERALL = 0;
        public const int SCCUT_WP_EMAILHEADERNONE = 2;
        public const int SCCUT_WP_EMAILHEADERCUSTOM = 3;
        /// <summary>
        /// The MIME header names reuse 1 and 0 with the same endings as the email ones, so
        /// SCCUT_WP_MIMEHEADERSTANDARD == SCCUT_WP_EMAILHEADERSTANDARD and SCCUT_WP_MIMEHEADERALL
        /// == SCCUT_WP_EMAILHEADERALL; the two cannot be told apart by value.
        /// </summary>
        public const int SCCUT_WP_MIMEHEADERSTANDARD = 1;
        public const int SCCUT_WP_MIMEHEADERALL = 0;

        /// <summary>
        /// The print scope codes are 1 to 4 with no 0, so an unassigned int matches none of them.
        /// </summary>
        public const int SCCVW_PRINT_ALLPAGES = 1;
        public const int SCCVW_PRINT_SELECTION = 2;
        public const int SCCVW_PRINT_PAGERANGE = 3;
        public const int SCCVW_PRINT_CURSECTION = 4;

        /// <summary>
        /// The WP display modes are codes 1 to 3, not bits. SCCVW_WPMODE_DRAFT |
        /// SCCVW_WPMODE_NORMAL gives 3, which is SCCVW_WPMODE_PREVIEW, so ORing two modes silently
        /// yields a third.
        /// </summary>
        public const int SCCVW_WPMODE_DRAFT = 1;
        public const int SCCVW_WPMODE_NORMAL = 2;
        public const int SCCVW_WPMODE_PREVIEW = 3;

        /// <summary>
        /// The event values are the bits 1, 2, 4, 8 and 32, and 16 has no name. Several can be
        /// requested together; for example, SINGLECLICK | DOUBLECLICK = 3, and all five together
        /// give 47.
        /// </summary>
        public const int SCCVW_EVENTSINGLECLICK = 1;
        public const int SCCVW_EVENTDOUBLECLICK = 2;
        public const int SCCVW_EVENTTRANSITIONINTO = 4;
        public const int SCCVW_EVENTTRANSITIONOUTOF = 8;
        public const int SCCVW_EVENTSINGLERIGHTCLICK = 32;

        /// <summary>
        /// The seventeen background codes run 0 to 16, with 0 as the default. They are small
        /// consecutive codes, not packed colour values; OIX_BRED (10), for instance, holds no red
        /// component in its bits.
        /// </summary>
        public const int OIX_BDEFAULT = 0;
        public const int OIX_BBLACK = 1;
        public const int OIX_BDARKRED = 2;
        public const int OIX_BDARKGREEN = 3;
        public const int OIX_BDARKYELLOW = 4;
        public const int OIX_BDARKBLUE = 5;
        public const int OIX_BDARKMAGENTA = 6;
        public const int OIX_BDARKCYAN = 7;
        public const int OIX_BLIGHTGRAY = 8;
        public const int OIX_BGRAY = 9;
        public const int OIX_BRED = 10;
        public const int OIX_BGREEN = 11;
        public const int OIX_BYELLOW = 12;
        public const int OIX_BBLUE = 13;
        public const int OIX_BMAGENTA = 14;
        public const int OIX_BCYAN = 15;
        public const int OIX_BWHITE = 16;
        /// <summary>
        /// Each of the seventeen foreground codes equals the background code with the same colour
        /// name; for example, OIX_FRED and OIX_BRED are both 10. A foreground value and a
        /// background value therefore cannot be told apart by number, and converting one kind to
        /// the other keeps the number unchanged.
        /// </summary>
        public const int OIX_FDEFAULT = 0;
        public const int OIX_FBLACK = 1;
        public const int OIX_FDARKRED = 2;
        public const int OIX_FDARKGREEN = 3;
        public const int OIX_FDARKYELLOW = 4;
        public const int OIX_FDARKBLUE = 5;
        public const int OIX_FDARKMAGENTA = 6;
        public const int OIX_FDARKCYAN = 7;
        public const int OIX_FLIGHTGRAY = 8;
        public const int OIX_FGRAY = 9;
        public const int OIX_FRED = 10;
        public const int OIX_FGREEN = 11;
        public const int OIX_FYELLOW = 12;
        public const int OIX_FBLUE = 13;
        public const int OIX_FMAGENTA = 14;
        public const int OIX_FCYAN = 15;
        public const int OIX_FWHITE = 16;

        /// <summary>
        /// The two archive save choices are 1 and 2, with no 0, so an unassigned int matches
        /// neither.
        /// </summary>
        public const int SCCVW_ARCHIVE_SAVESELECTION = 1;
        public const int SCCVW_ARCHIVE_SAVEALL = 2;

        /// <summary>
        /// The clear-annotation codes are 1 to 3, while the OIX_ANNOTATION_ kind codes further down
        /// use 0 to 2 for the same name endings. OIX_CLEARANNO_MASK is 2, but OIX_ANNOTATION_MASK
        /// is 1, and 2 in that run is OIX_ANNOTATION_ABSOLUTE, so a value taken from one run names
        /// a different kind in the other.
        /// </summary>
        public const int OIX_CLEARANNO_ALL = 1;
        public const int OIX_CLEARANNO_MASK = 2;
        public const int OIX_CLEARANNO_ABSOLUTE = 3;

        /// <summary>
        /// The near-top, near-middle and near-bottom values are 1, 2 and 4, distinct bits rather
        /// than consecutive codes. None of them is 0, so an unset int matches no position.
        /// </summary>
        public const int SCCVW_DISPLAYNEARTOP = 1;
        public const int SCCVW_DISPLAYNEARMIDDLE = 2;
        public const int SCCVW_DISPLAYNEARBOTTOM = 4;

        /// <summary>
        /// The four DPFLAG values are the bits 1, 2, 4 and 8, so they combine freely; all four
        /// together give 15, and each is tested with its own mask.
        /// </summary>
        public const int SCCVW_DPFLAG_RETURNPALETTE = 1;
        public const int SCCVW_DPFLAG_NOTMETAFILE = 2;
        public const int SCCVW_DPFLAG_IGNOREBACKGROUND = 4;
        public const int SCCVW_DPFLAG_DETERMINEOUTPUTTYPE = 8;

        // MAPI Email Property Types
        public const int SCCCA_MAIL_CC = 79467;
        /// <summary>
        /// Every SCCCA_MAIL_ value lies far above the plain SCCCA_ document property codes further
        /// down, which end at 252. Both sets can therefore share one int variable without two names
        /// ever having the same number.
        /// </summary>
        public const int SCCCA_MAIL_BCC = 79468;
        public const int SCCCA_MAIL_SUBJECT = 79469;
        public const int SCCCA_MAIL_MSGFLAG = 79470;
        public const int SCCCA_MAIL_FLAGSTS = 79471;
        public const int SCCCA_MAIL_EXPIRES = 79472;
        public const int SCCCA_MAIL_CATEGORIES = 79473;
        public const int SCCCA_MAIL_IMPORTANCE = 79474;
        public const int SCCCA_MAIL_SENSITIVITY = 79475;
        public const int SCCCA_MAIL_LOCATION = 79476;
        public const int SCCCA_MAIL_FULLNAME = 79477;
        public const int SCCCA_MAIL_JOBTITLE = 79478;
        public const int SCCCA_MAIL_COMPANY = 79479;
        public const int SCCCA_MAIL_EMAIL = 79480;
        public const int SCCCA_MAIL_WEBPAGE = 79481;
        public const int SCCCA_MAIL_WORKPHONE = 79482;
        public const int SCCCA_MAIL_HOMEPHONE = 79483;
        public const int SCCCA_MAIL_FROM = 79484;
        public const int SCCCA_MAIL_ATTACHMENT = 79485;
        public const int SCCCA_MAIL_RTFBODY = 79486;
        public const int SCCCA_MAIL_RECEIVED = 79487;
        public const int SCCCA_MAIL_SIZE = 79488;
        public const int SCCCA_MAIL_LASTMODIFIED = 79489;

        // Non-Standard MAPI Email Property Types
        public const int SCCCA_MAIL_NEWSGROUPS = 79490;
        /// <summary>
        /// From the non-standard section onward, the values rise by one per name.
        /// SCCCA_MAIL_NEWSGROUPS is 79490, one after SCCCA_MAIL_LASTMODIFIED, and
        /// SCCCA_MAIL_EMAIL3, the last name in this section, is 79631.
        /// </summary>
        public const int SCCCA_MAIL_SUBMITTIME = 79491;
        public const int SCCCA_MAIL_CCME = 79492;
        public const int SCCCA_MAIL_ALTERNATE_RECIPIENT_ALLOWED = 79493;
        public const int SCCCA_MAIL_CLIENT_SUBMIT_TIME = 79494;
        public const int SCCCA_MAIL_CREATION_TIME = 79495;
        public const int SCCCA_MAIL_CONVERSATION_INDEX = 79496;
        public const int SCCCA_MAIL_CONVERSATION_TOPIC = 79497;
        public const int SCCCA_MAIL_MESSAGE_SUBMISSION_ID = 79498;
        public const int SCCCA_MAIL_MESSAGE_CLASS = 79499;
        public const int SCCCA_MAIL_ORIGINATOR_DELIVERY_REPORT_REQUESTED = 79500;
        public const int SCCCA_MAIL_READ_RECEIPT_REQUESTED = 79501;
        public const int SCCCA_MAIL_RCVD_REPRESENTING_ADDRTYPE = 79502;
        public const int SCCCA_MAIL_RCVD_REPRESENTING_EMAIL_ADDRESS = 79503;
        public const int SCCCA_MAIL_RCVD_REPRESENTING_ENTRYID = 79504;
        public const int SCCCA_MAIL_RCVD_REPRESENTING_NAME = 79505;
        public const int SCCCA_MAIL_RCVD_REPRESENTING_SEARCH_KEY = 79506;
        public const int SCCCA_MAIL_RECEIVED_BY_ADDRTYPE = 79507;
        public const int SCCCA_MAIL_RECEIVED_BY_EMAIL_ADDRESS = 79508;
        public const int SCCCA_MAIL_RECEIVED_BY_ENTRYID = 79509;
        public const int SCCCA_MAIL_RECEIVED_BY_NAME = 79510;
        public const int SCCCA_MAIL_RECEIVED_BY_SEARCH_KEY = 79511;
        public const int SCCCA_MAIL_RTF_IN_SYNC = 79512;
        public const int SCCCA_MAIL_RTF_SYNC_BODY_COUNT = 79513;
        public const int SCCCA_MAIL_RTF_SYNC_BODY_CRC = 79514;
        public const int SCCCA_MAIL_RTF_SYNC_BODY_TAG = 79515;
        public const int SCCCA_MAIL_RTF_SYNC_PREFIX_COUNT = 79516;
        public const int SCCCA_MAIL_RTF_SYNC_TRAILING_COUNT = 79517;
        public const int SCCCA_MAIL_SEARCH_KEY = 79518;
        public const int SCCCA_MAIL_SENDER_ADDRTYPE = 79519;
        public const int SCCCA_MAIL_SENDER_EMAIL_ADDRESS = 79520;
        public const int SCCCA_MAIL_SENDER_ENTRYID = 79521;
        public const int SCCCA_MAIL_SENDER_NAME = 79522;
        public const int SCCCA_MAIL_SENDER_SEARCH_KEY = 79523;
        public const int SCCCA_MAIL_SENT_REPRESENTING_ADDRTYPE = 79524;
        public const int SCCCA_MAIL_SENT_REPRESENTING_EMAIL_ADDRESS = 79525;
        public const int SCCCA_MAIL_SENT_REPRESENTING_ENTRYID = 79526;
        public const int SCCCA_MAIL_SENT_REPRESENTING_SEARCH_KEY = 79527;
        public const int SCCCA_MAIL_TRANSPORT_MESSAGE_HEADERS = 79528;
        public const int SCCCA_MAIL_PRIORITY = 79529;
        public const int SCCCA_MAIL_AUTO_FORWARDED = 79530;
        public const int SCCCA_MAIL_DEFERRED_DELIVERY_TIME = 79531;
        public const int SCCCA_MAIL_EXPIRY_TIME = 79532;
        public const int SCCCA_MAIL_LATEST_DELIVERY_TIME = 79533;
        public const int SCCCA_MAIL_RECIPIENT_REASSIGNMENT_PROHIBITED = 79534;
        public const int SCCCA_MAIL_REPLY_TIME = 79535;
        public const int SCCCA_MAIL_REPORT_TAG = 79536;
        public const int SCCCA_MAIL_RESPONSE_REQUESTED = 79537;
        public const int SCCCA_MAIL_REPLY_REQUESTED = 79538;
        public const int SCCCA_MAIL_DELETE_AFTER_SUBMIT = 79539;
        public const int SCCCA_MAIL_MESSAGE_LOCALE_ID = 79540;
        public const int SCCCA_MAIL_CREATOR_NAME = 79541;
        public const int SCCCA_MAIL_CREATOR_ENTRYID = 79542;
        public const int SCCCA_MAIL_LAST_MODIFIER_NAME = 79543;
        public const int SCCCA_MAIL_LAST_MODIFIER_ENTRYID = 79544;
        public const int SCCCA_MAIL_INTERNET_ARTICLE_NUMBER = 79545;
        public const int SCCCA_MAIL_NT_SECURITY_DESCRIPTOR = 79546;
        public const int SCCCA_MAIL_TRUST_SENDER = 79547;
        public const int SCCCA_MAIL_INTERNET_MESSAGE_ID = 79548;
        public const int SCCCA_MAIL_ATTR_HIDDEN = 79549;
        public const int SCCCA_MAIL_ATTR_SYSTEM = 79550;
        public const int SCCCA_MAIL_ATTR_READONLY = 79551;
        public const int SCCCA_MAIL_INTERNET_CPID = 79552;
        public const int SCCCA_MAIL_MESSAGE_CODEPAGE = 79553;
        public const int SCCCA_MAIL_SENDER_FLAGS = 79554;
        public const int SCCCA_MAIL_SENT_REPRESENTING_FLAGS = 79555;
        public const int SCCCA_MAIL_RCVD_BY_FLAGS = 79556;
        public const int SCCCA_MAIL_RCVD_REPRESENTING_FLAGS = 79557;
        public const int SCCCA_MAIL_INET_MAIL_OVERRIDE_FORMAT = 79558;
        public const int SCCCA_MAIL_MSG_EDITOR_FORMAT = 79559;
        public const int SCCCA_MAIL_PROFILE_CONNECT_FLAGS = 79560;
        public const int SCCCA_MAIL_SENT_REPRESENTING_NAME = 79561;
        public const int SCCCA_MAIL_ENTRYID = 79562;
        public const int SCCCA_MAIL_NORMALIZED_SUBJECT = 79563;
        public const int SCCCA_MAIL_ATTENDEES = 79564;
        public const int SCCCA_MAIL_REQATTENDEE = 79565;
        public const int SCCCA_MAIL_OPTATTENDEE = 79566;
        public const int SCCCA_MAIL_FILEAS = 79567;
        public const int SCCCA_MAIL_DISPLAYAS = 79568;
        public const int SCCCA_MAIL_TITLE = 79569;
        public const int SCCCA_MAIL_SUFFIX = 79570;
        public const int SCCCA_MAIL_NICKNAME = 79571;
        public const int SCCCA_MAIL_PROFESSION = 79572;
        public const int SCCCA_MAIL_DEPARTMENT = 79573;
        public const int SCCCA_MAIL_OFFICE = 79574;
        public const int SCCCA_MAIL_ANNIVERSARY = 79575;
        public const int SCCCA_MAIL_BIRTHDATE = 79576;
        public const int SCCCA_MAIL_ASSISTANTSNAME = 79577;
        public const int SCCCA_MAIL_SPOUSESNAME = 79578;
        public const int SCCCA_MAIL_MANAGERSNAME = 79579;
        public const int SCCCA_MAIL_BUSINESSADDRESS = 79580;
        public const int SCCCA_MAIL_BUSINESSPHONE = 79581;
        public const int SCCCA_MAIL_HOMEADDRESS = 79582;
        public const int SCCCA_MAIL_OTHERADDRESS = 79583;
        public const int SCCCA_MAIL_MOBILEPHONE = 79584;
        public const int SCCCA_MAIL_BUSINESSFAX = 79585;
        public const int SCCCA_MAIL_IMADDRESS = 79586;
        public const int SCCCA_MAIL_INTERNETFREEBUSYADDR = 79587;
        public const int SCCCA_MAIL_REMINDERTOPIC = 79588;
        public const int SCCCA_MAIL_CONTACTS = 79589;
        public const int SCCCA_MAIL_CALLBACKPHONE = 79590;
        public const int SCCCA_MAIL_FIRST = 79591;
        public const int SCCCA_MAIL_FAMILY = 79592;
        public const int SCCCA_MAIL_TELENUMBER = 79593;
        public const int SCCCA_MAIL_BUSINESSPHONE2 = 79594;
        public const int SCCCA_MAIL_RADIOPHONE = 79595;
        public const int SCCCA_MAIL_CARPHONE = 79596;
        public const int SCCCA_MAIL_OTHERPHONE = 79597;
        public const int SCCCA_MAIL_PAGERPHONE = 79598;
        public const int SCCCA_MAIL_OTHERFAX = 79599;
        public const int SCCCA_MAIL_HOMEFAX = 79600;
        public const int SCCCA_MAIL_TELEXPHONE = 79601;
        public const int SCCCA_MAIL_ISDN = 79602;
        public const int SCCCA_MAIL_ASSISTANTPHONE = 79603;
        public const int SCCCA_MAIL_HOMEPHONE2 = 79604;
        public const int SCCCA_MAIL_MIDDLE = 79605;
        public const int SCCCA_MAIL_TTYTTDPHONE = 79606;
        public const int SCCCA_MAIL_GENDER = 79607;
        public const int SCCCA_MAIL_PERSONALHOMEPAGE = 79608;
        public const int SCCCA_MAIL_COMPANYPHONE = 79609;
        public const int SCCCA_MAIL_HOMECITY = 79610;
        public const int SCCCA_MAIL_HOMECOUNTRY = 79611;
        public const int SCCCA_MAIL_POSTALCODE = 79612;
        public const int SCCCA_MAIL_HOMESTATE = 79613;
        public const int SCCCA_MAIL_HOMESTREET = 79614;
        public const int SCCCA_MAIL_HOMEPOBOX = 79615;
        public const int SCCCA_MAIL_OTHERCITY = 79616;
        public const int SCCCA_MAIL_OTHERCOUNTRY = 79617;
        public const int SCCCA_MAIL_OTHERPOSTALCODE = 79618;
        public const int SCCCA_MAIL_OTHERSTATE = 79619;
        public const int SCCCA_MAIL_OTHERSTREET = 79620;
        public const int SCCCA_MAIL_OTHERPOBOX = 79621;
        public const int SCCCA_MAIL_BUSINESSSTREET = 79622;
        public const int SCCCA_MAIL_BUSINESSCITY = 79623;
        public const int SCCCA_MAIL_BUSINESSSTATE = 79624;
        public const int SCCCA_MAIL_BUSINESSPOSTALCODE = 79625;
        public const int SCCCA_MAIL_BUSINESSCOUNTRY = 79626;
        public const int SCCCA_MAIL_BUSINESSPOBOX = 79627;
        public const int SCCCA_MAIL_DISPLAYAS2 = 79628;
        public const int SCCCA_MAIL_EMAIL2 = 79629;
        public const int SCCCA_MAIL_DISPLAYAS3 = 79630;
        public const int SCCCA_MAIL_EMAIL3 = 79631;

        // MAPI Appointment Property Types
        public const int SCCCA_MAIL_DTSTART = 79632;
        /// <summary>
        /// The appointment values continue straight from the contact entries: SCCCA_MAIL_DTSTART is
        /// 79632, one after SCCCA_MAIL_EMAIL3. The section comments group the names but do not
        /// start new numeric blocks.
        /// </summary>
        public const int SCCCA_MAIL_DTEND = 79633;
        public const int SCCCA_MAIL_START = 79634;
        public const int SCCCA_MAIL_DURATION = 79635;
        public const int SCCCA_MAIL_ACCUREATTYPE1 = 79636;

        // MAPI Task Property Types
        public const int SCCCA_MAIL_ENTRY_TYPE = 79637;
        /// <summary>
        /// The task section takes 79637 to 79647, eleven values, directly after
        /// SCCCA_MAIL_ACCUREATTYPE1 (79636). The section after it starts at 79648.
        /// </summary>
        public const int SCCCA_MAIL_STATUS = 79638;
        public const int SCCCA_MAIL_PERCENT_COMPLETE = 79639;
        public const int SCCCA_MAIL_START_DATE = 79640;
        public const int SCCCA_MAIL_DUE_DATE = 79641;
        public const int SCCCA_MAIL_COMPLETED = 79642;
        public const int SCCCA_MAIL_ACTUALWORK = 79643;
        public const int SCCCA_MAIL_TOTAL_WORK = 79644;
        public const int SCCCA_MAIL_OWNER = 79645;
        public const int SCCCA_MAIL_BILLING = 79646;
        public const int SCCCA_MAIL_MILEAGE = 79647;

        // MAPI NDR Property Types
        public const int SCCCA_MAIL_PROOF_OF_DELIVERY_REQUESTED = 79648;
        /// <summary>
        /// The NDR section holds 79648 to 79651, and the second appointment section picks up at
        /// 79652.
        /// </summary>
        public const int SCCCA_MAIL_PROOF_OF_SUBMISSION_REQUESTED = 79649;
        public const int SCCCA_MAIL_IN_REPLY_TO_ID = 79650;
        public const int SCCCA_MAIL_TASK_COMPLETE = 79651;

        // MAPI Appointment Property Types
        public const int SCCCA_MAIL_APPOINTMENT_DURATION = 79652;
        /// <summary>
        /// SCCCA_MAIL_UNKNOWN is declared before the three names below it, but at 79656 it has the
        /// largest value of the whole SCCCA_MAIL_ set. RECURRENCE_TYPE, RECURRENCE_RANGE and
        /// ORGANIZER fill 79653 to 79655. The set spans 79467 to 79656, and its last declaration is
        /// not its highest value.
        /// </summary>
        public const int SCCCA_MAIL_UNKNOWN = 79656;
        public const int SCCCA_MAIL_RECURRENCE_TYPE = 79653;
        public const int SCCCA_MAIL_RECURRENCE_RANGE = 79654;
        public const int SCCCA_MAIL_ORGANIZER = 79655;

        // Non-Standard Email Header Count
        public const int MAX_NONSTANDARD_HEADERS = 100;

        // Non-Standard Email Header Base and End
        public const int NONSTANDARD_HEADER_ID_BASE = 0;
        /// <summary>
        /// TOP is inclusive, so the ids run from BASE to TOP, 0 to 99, which is 99 - 0 + 1 = 100
        /// ids, equal to MAX_NONSTANDARD_HEADERS. A loop written as id &lt;
        /// NONSTANDARD_HEADER_ID_TOP stops at 98 and skips one id. Both id &lt;= TOP and id &lt;
        /// BASE + MAX_NONSTANDARD_HEADERS cover all 100.
        /// </summary>
        public const int NONSTANDARD_HEADER_ID_TOP = 99;

        /// <summary>
        /// The eight mail types are the bits 1 to 128, so any combination fits in one byte. All
        /// eight together give 255, and a single type is tested with (value &amp;
        /// SCCUT_MAILTYPE_TASK) != 0.
        /// </summary>
        public const int SCCUT_MAILTYPE_EMAIL = 1;
        public const int SCCUT_MAILTYPE_JOURNAL = 2;
        public const int SCCUT_MAILTYPE_CONTACT = 4;
        public const int SCCUT_MAILTYPE_NOTE = 8;
        public const int SCCUT_MAILTYPE_APPOINTMENT = 16;
        public const int SCCUT_MAILTYPE_TASK = 32;
        public const int SCCUT_MAILTYPE_POST = 64;
        public const int SCCUT_MAILTYPE_DISTROLIST = 128;

        /// <summary>
        /// The two drawing output formats are plain codes 1 and 2; there is no 0, so an unset int
        /// selects neither.
        /// </summary>
        public const int OIX_DRAWPAGE_FORMAT_WMF = 1;
        public const int OIX_DRAWPAGE_FORMAT_EMF = 2;

        /// <summary>
        /// These directions are numbered 0 to 3, like the OIX_ANNOTATION_GOTO values further down,
        /// but the SCCVW_FIND...POS run starts at 1. SCCVW_FINDFIRSTPOS is 1 while
        /// OIX_ANNOTATE_FINDFIRST is 0, and 1 here is OIX_ANNOTATE_FINDLAST, so a value carried
        /// across the two runs changes meaning.
        /// </summary>
        public const int OIX_ANNOTATE_FINDFIRST = 0;
        public const int OIX_ANNOTATE_FINDLAST = 1;
        public const int OIX_ANNOTATE_FINDPREV = 2;
        public const int OIX_ANNOTATE_FINDNEXT = 3;

        /// <summary>
        /// The annotation kinds are codes 0 to 4, and OIX_ANNOTATION_ALL is 0, the value of an
        /// unset int. HYPERTAG and BOOKMARKTAG have no counterpart in the OIX_CLEARANNO_ run.
        /// </summary>
        public const int OIX_ANNOTATION_ALL = 0;
        public const int OIX_ANNOTATION_MASK = 1;
        public const int OIX_ANNOTATION_ABSOLUTE = 2;
        public const int OIX_ANNOTATION_HYPERTAG = 3;
        public const int OIX_ANNOTATION_BOOKMARKTAG = 4;

        /// <summary>
        /// The position codes run from 1 to 18 without gaps, mostly in pairs where the PREV or
        /// START name takes the odd number; PREVLINEPOS is 11 and NEXTLINEPOS is 12. The last pair
        /// is reversed: SCCVW_FINDNEXTSELECTPOS is 17 and SCCVW_FINDPREVSELECTPOS is 18. Flipping
        /// direction by adding or subtracting 1 therefore gives the wrong partner for those two.
        /// </summary>
        public const int SCCVW_FINDFIRSTPOS = 1;
        public const int SCCVW_FINDLASTPOS = 2;
        public const int SCCVW_FINDPREVPOS = 3;
        public const int SCCVW_FINDNEXTPOS = 4;
        public const int SCCVW_FINDANCHORSELECTPOS = 5;
        public const int SCCVW_FINDENDSELECTPOS = 6;
        public const int SCCVW_FINDSTARTDISPLAYPOS = 7;
        public const int SCCVW_FINDENDDISPLAYPOS = 8;
        public const int SCCVW_FINDSTARTLINEPOS = 9;
        public const int SCCVW_FINDENDLINEPOS = 10;
        public const int SCCVW_FINDPREVLINEPOS = 11;
        public const int SCCVW_FINDNEXTLINEPOS = 12;
        public const int SCCVW_FINDPREVWORDPOS = 13;
        public const int SCCVW_FINDNEXTWORDPOS = 14;
        public const int SCCVW_FINDPREVSECTION = 15;
        public const int SCCVW_FINDNEXTSECTION = 16;
        public const int SCCVW_FINDNEXTSELECTPOS = 17;
        public const int SCCVW_FINDPREVSELECTPOS = 18;

        /// <summary>
        /// FIRST is 0, so an unset int asks for the first property. BYID (3) and BYINDEX (4) are
        /// separate codes, and neither is a bit that can be added to the others.
        /// </summary>
        public const int SCCVW_GETPROP_FIRST = 0;
        public const int SCCVW_GETPROP_NEXT = 1;
        public const int SCCVW_GETPROP_PREV = 2;
        public const int SCCVW_GETPROP_BYID = 3;
        public const int SCCVW_GETPROP_BYINDEX = 4;

        /// <summary>
        /// The document property codes run from 1 without gaps up to SCCCA_DOCTEMPLATE (234), then
        /// jump to 250 to 252 for the SCCCA_SYSTEM_ names. The numbers 235 to 249 have no names, so
        /// a table indexed by code needs 253 slots once the three system codes are included.
        /// </summary>
        public const int SCCCA_DOCCOMMENT = 1;
        public const int SCCCA_KEYWORD = 2;
        public const int SCCCA_LASTSAVEDBY = 3;
        public const int SCCCA_PRIMARYAUTHOR = 4;
        public const int SCCCA_SUBJECT = 5;
        public const int SCCCA_TITLE = 6;
        public const int SCCCA_ABSTRACT = 7;
        public const int SCCCA_ACCOUNT = 8;
        public const int SCCCA_ADDRESS = 9;
        public const int SCCCA_ATTACHMENTS = 10;
        public const int SCCCA_AUTHORIZATION = 11;
        public const int SCCCA_BACKUPDATE = 12;
        public const int SCCCA_BILLTO = 13;
        public const int SCCCA_BLINDCOPY = 14;
        public const int SCCCA_CARBONCOPY = 15;
        public const int SCCCA_CATEGORY = 16;
        public const int SCCCA_CHECKEDBY = 17;
        public const int SCCCA_CLIENT = 18;
        public const int SCCCA_COMPLETEDDATE = 19;
        public const int SCCCA_COUNTCHARS = 20;
        public const int SCCCA_COUNTPAGES = 21;
        public const int SCCCA_COUNTWORDS = 22;
        public const int SCCCA_CREATIONDATE = 23;
        public const int SCCCA_DEPARTMENT = 24;
        public const int SCCCA_DESTINATION = 25;
        public const int SCCCA_DISPOSITION = 26;
        public const int SCCCA_DIVISION = 27;
        public const int SCCCA_EDITMINUTES = 28;
        public const int SCCCA_EDITOR = 29;
        public const int SCCCA_FORWARDTO = 30;
        public const int SCCCA_GROUP = 31;
        public const int SCCCA_LANGUAGE = 32;
        public const int SCCCA_LASTPRINTDATE = 33;
        public const int SCCCA_MAILSTOP = 34;
        public const int SCCCA_MATTER = 35;
        public const int SCCCA_OFFICE = 36;
        public const int SCCCA_OPERATOR = 37;
        public const int SCCCA_OWNER = 38;
        public const int SCCCA_PROJECT = 39;
        public const int SCCCA_PUBLISHER = 40;
        public const int SCCCA_PURPOSE = 41;
        public const int SCCCA_RECEIVEDFROM = 42;
        public const int SCCCA_RECORDEDBY = 43;
        public const int SCCCA_RECORDEDDATE = 44;
        public const int SCCCA_REFERENCE = 45;
        public const int SCCCA_REVISIONDATE = 46;
        public const int SCCCA_REVISIONNOTES = 47;
        public const int SCCCA_REVISIONNUMBER = 48;
        public const int SCCCA_SECONDARYAUTHOR = 49;
        public const int SCCCA_SECTION = 50;
        public const int SCCCA_SECURITY = 51;
        public const int SCCCA_SOURCE = 52;
        public const int SCCCA_STATUS = 53;
        public const int SCCCA_DOCTYPE = 54;
        public const int SCCCA_TYPIST = 55;
        public const int SCCCA_VERSIONDATE = 56;
        public const int SCCCA_VERSIONNOTES = 57;
        public const int SCCCA_VERSIONNUMBER = 58;
        public const int SCCCA_BASEFILELOCATION = 59;
        public const int SCCCA_MANAGER = 60;
        public const int SCCCA_COMPANY = 61;
        public const int SCCCA_LASTSAVEDATE = 62;
        public const int SCCCA_PRESENTATIONFORMAT = 63;
        public const int SCCCA_COUNTBYTES = 64;
        public const int SCCCA_COUNTLINES = 65;
        public const int SCCCA_COUNTPARAS = 66;
        public const int SCCCA_COUNTSLIDES = 67;
        public const int SCCCA_COUNTSLIDESHIDDEN = 68;
        public const int SCCCA_COUNTNOTES = 69;
        public const int SCCCA_COUNTMMCLIPS = 70;
        public const int SCCCA_COUNTCHARSWITHSPACES = 71;
        public const int SCCCA_SCALECROP = 72;
        public const int SCCCA_LINKSDIRTY = 73;
        public const int SCCCA_TITLEOFPARTS = 74;
        public const int SCCCA_HEADINGPAIRS = 75;
        public const int SCCCA_DOCNUMBER = 76;
        /// <summary>
        /// The SCCCA_ID3_ names fill 77 to 161 in one unbroken block, so 77 &lt;= code &amp;&amp;
        /// code &lt;= 161 selects exactly those names. SCCCA_APPVERSION (162), which follows them,
        /// is outside that block.
        /// </summary>
        public const int SCCCA_ID3_AENC = 77;
        public const int SCCCA_ID3_APIC = 78;
        public const int SCCCA_ID3_ASPI = 79;
        public const int SCCCA_ID3_COMM = 80;
        public const int SCCCA_ID3_COMR = 81;
        public const int SCCCA_ID3_ENCR = 82;
        public const int SCCCA_ID3_EQUA = 83;
        public const int SCCCA_ID3_EQU2 = 84;
        public const int SCCCA_ID3_ETCO = 85;
        public const int SCCCA_ID3_GEOB = 86;
        public const int SCCCA_ID3_GRID = 87;
        public const int SCCCA_ID3_IPLS = 88;
        public const int SCCCA_ID3_LINK = 89;
        public const int SCCCA_ID3_MCDI = 90;
        public const int SCCCA_ID3_MLLT = 91;
        public const int SCCCA_ID3_OWNE = 92;
        public const int SCCCA_ID3_PRIV = 93;
        public const int SCCCA_ID3_PCNT = 94;
        public const int SCCCA_ID3_POPM = 95;
        public const int SCCCA_ID3_POSS = 96;
        public const int SCCCA_ID3_RBUF = 97;
        public const int SCCCA_ID3_RVAD = 98;
        public const int SCCCA_ID3_RVA2 = 99;
        public const int SCCCA_ID3_RVRB = 100;
        public const int SCCCA_ID3_SEEK = 101;
        public const int SCCCA_ID3_SIGN = 102;
        public const int SCCCA_ID3_SYLT = 103;
        public const int SCCCA_ID3_SYTC = 104;
        public const int SCCCA_ID3_TALB = 105;
        public const int SCCCA_ID3_TBPM = 106;
        public const int SCCCA_ID3_TCOM = 107;
        public const int SCCCA_ID3_TCON = 108;
        public const int SCCCA_ID3_TCOP = 109;
        public const int SCCCA_ID3_TDAT = 110;
        public const int SCCCA_ID3_TDLY = 111;
        public const int SCCCA_ID3_TENC = 112;
        public const int SCCCA_ID3_TEXT = 113;
        public const int SCCCA_ID3_TFLT = 114;
        public const int SCCCA_ID3_TIME = 115;
        public const int SCCCA_ID3_TIPL = 116;
        public const int SCCCA_ID3_TIT1 = 117;
        public const int SCCCA_ID3_TIT2 = 118;
        public const int SCCCA_ID3_TIT3 = 119;
        public const int SCCCA_ID3_TKEY = 120;
        public const int SCCCA_ID3_TLAN = 121;
        public const int SCCCA_ID3_TLEN = 122;
        public const int SCCCA_ID3_TMCL = 123;
        public const int SCCCA_ID3_TMOO = 124;
        public const int SCCCA_ID3_TMED = 125;
        public const int SCCCA_ID3_TOAL = 126;
        public const int SCCCA_ID3_TOFN = 127;
        public const int SCCCA_ID3_TOLY = 128;
        public const int SCCCA_ID3_TOPE = 129;
        public const int SCCCA_ID3_TORY = 130;
        public const int SCCCA_ID3_TOWN = 131;
        public const int SCCCA_ID3_TPE1 = 132;
        public const int SCCCA_ID3_TPE2 = 133;
        public const int SCCCA_ID3_TPE3 = 134;
        public const int SCCCA_ID3_TPE4 = 135;
        public const int SCCCA_ID3_TPOS = 136;
        public const int SCCCA_ID3_TPRO = 137;
        public const int SCCCA_ID3_TPUB = 138;
        public const int SCCCA_ID3_TRCK = 139;
        public const int SCCCA_ID3_TRDA = 140;
        public const int SCCCA_ID3_TRSN = 141;
        public const int SCCCA_ID3_TRSO = 142;
        public const int SCCCA_ID3_TSIZ = 143;
        public const int SCCCA_ID3_TSRC = 144;
        public const int SCCCA_ID3_TSOA = 145;
        public const int SCCCA_ID3_TSOP = 146;
        public const int SCCCA_ID3_TSOT = 147;
        public const int SCCCA_ID3_TSSE = 148;
        public const int SCCCA_ID3_TSST = 149;
        public const int SCCCA_ID3_TYER = 150;
        public const int SCCCA_ID3_UFID = 151;
        public const int SCCCA_ID3_USER = 152;
        public const int SCCCA_ID3_USLT = 153;
        public const int SCCCA_ID3_WCOM = 154;
        public const int SCCCA_ID3_WCOP = 155;
        public const int SCCCA_ID3_WOAF = 156;
        public const int SCCCA_ID3_WOAR = 157;
        public const int SCCCA_ID3_WOAS = 158;
        public const int SCCCA_ID3_WORS = 159;
        public const int SCCCA_ID3_WPAY = 160;
        public const int SCCCA_ID3_WPUB = 161;
        public const int SCCCA_APPVERSION = 162;
        /// <summary>
        /// The SCCCA_MULTIMEDIA_ names fill 163 to 232 without gaps, so a range test on those two
        /// bounds picks out this block. SCCCA_XMPNAMESPACE (233) comes right after and is not
        /// included.
        /// </summary>
        public const int SCCCA_MULTIMEDIA_ALBUM = 163;
        public const int SCCCA_MULTIMEDIA_ARRANGER = 164;
        public const int SCCCA_MULTIMEDIA_ARTIST = 165;
        public const int SCCCA_MULTIMEDIA_AUTHOR = 166;
        public const int SCCCA_MULTIMEDIA_CHAPTER = 167;
        public const int SCCCA_MULTIMEDIA_COMMENT = 168;
        public const int SCCCA_MULTIMEDIA_COMPOSER = 169;
        public const int SCCCA_MULTIMEDIA_COPYRIGHT = 170;
        public const int SCCCA_MULTIMEDIA_CREATIONDATE = 171;
        public const int SCCCA_MULTIMEDIA_DESCRIPTION = 172;
        public const int SCCCA_MULTIMEDIA_DIRECTOR = 173;
        public const int SCCCA_MULTIMEDIA_DISCLAIMER = 174;
        public const int SCCCA_MULTIMEDIA_EDITDATEDESCRIPTION = 175;
        public const int SCCCA_MULTIMEDIA_ENCODER = 176;
        public const int SCCCA_MULTIMEDIA_FORMAT = 177;
        public const int SCCCA_MULTIMEDIA_GENRE = 178;
        public const int SCCCA_MULTIMEDIA_HOSTCOMPUTER = 179;
        public const int SCCCA_MULTIMEDIA_INFO = 180;
        public const int SCCCA_MULTIMEDIA_ISRC = 181;
        public const int SCCCA_MULTIMEDIA_RECORDLABEL = 182;
        public const int SCCCA_MULTIMEDIA_RECORDLABELURL = 183;
        public const int SCCCA_MULTIMEDIA_FILECREATOR = 184;
        public const int SCCCA_MULTIMEDIA_FILECREATORURL = 185;
        public const int SCCCA_MULTIMEDIA_MODEL = 186;
        public const int SCCCA_MULTIMEDIA_TITLE = 187;
        public const int SCCCA_MULTIMEDIA_ORIGINALARTIST = 188;
        public const int SCCCA_MULTIMEDIA_RECORDINGCOPYRIGHT = 189;
        public const int SCCCA_MULTIMEDIA_PRODUCER = 190;
        public const int SCCCA_MULTIMEDIA_PERFORMER = 191;
        public const int SCCCA_MULTIMEDIA_PERFORMERURL = 192;
        public const int SCCCA_MULTIMEDIA_PRODUCT = 193;
        public const int SCCCA_MULTIMEDIA_HWSWREQS = 194;
        public const int SCCCA_MULTIMEDIA_SUBTITLE = 195;
        public const int SCCCA_MULTIMEDIA_SOURCECREDITS = 196;
        public const int SCCCA_MULTIMEDIA_SONGWRITER = 197;
        public const int SCCCA_MULTIMEDIA_SOFTWARE = 198;
        public const int SCCCA_MULTIMEDIA_TRACK = 199;
        public const int SCCCA_MULTIMEDIA_WARNING = 200;
        public const int SCCCA_MULTIMEDIA_WRITER = 201;
        public const int SCCCA_MULTIMEDIA_URL = 202;
        public const int SCCCA_MULTIMEDIA_WIDTH = 203;
        public const int SCCCA_MULTIMEDIA_HEIGHT = 204;
        public const int SCCCA_MULTIMEDIA_RATING = 205;
        public const int SCCCA_MULTIMEDIA_ENCODERDESCRIPTION = 206;
        public const int SCCCA_MULTIMEDIA_KEYWORDS = 207;
        public const int SCCCA_MULTIMEDIA_RELATED = 208;
        public const int SCCCA_MULTIMEDIA_CREATIONTIME = 209;
        public const int SCCCA_MULTIMEDIA_MANUFACTURER = 210;
        public const int SCCCA_MULTIMEDIA_ARCHIVE = 211;
        public const int SCCCA_MULTIMEDIA_COMMISSIONEDBY = 212;
        public const int SCCCA_MULTIMEDIA_CROPPED = 213;
        public const int SCCCA_MULTIMEDIA_DIMENSIONS = 214;
        public const int SCCCA_MULTIMEDIA_RESOLUTION = 215;
        public const int SCCCA_MULTIMEDIA_ENGINEER = 216;
        public const int SCCCA_MULTIMEDIA_LIGHTNESS = 217;
        public const int SCCCA_MULTIMEDIA_MEDIUM = 218;
        public const int SCCCA_MULTIMEDIA_PALETTE = 219;
        public const int SCCCA_MULTIMEDIA_SUBJECT = 220;
        public const int SCCCA_MULTIMEDIA_SHARPNESS = 221;
        public const int SCCCA_MULTIMEDIA_SOURCEFORM = 222;
        public const int SCCCA_MULTIMEDIA_TECHNICIAN = 223;
        public const int SCCCA_MULTIMEDIA_NUMBEROFCHANNELS = 224;
        public const int SCCCA_MULTIMEDIA_SAMPLINGRATE = 225;
        public const int SCCCA_MULTIMEDIA_GROUPING = 226;
        public const int SCCCA_MULTIMEDIA_CATEGORY = 227;
        public const int SCCCA_MULTIMEDIA_LYRICS = 228;
        public const int SCCCA_MULTIMEDIA_TVNETWORK = 229;
        public const int SCCCA_MULTIMEDIA_TVSHOW = 230;
        public const int SCCCA_MULTIMEDIA_EPISODE = 231;
        public const int SCCCA_MULTIMEDIA_PURCHASEDATE = 232;
        public const int SCCCA_XMPNAMESPACE = 233;
        public const int SCCCA_DOCTEMPLATE = 234;
        /// <summary>
        /// The three SCCCA_SYSTEM_ codes, 250 to 252, sit apart from the rest after an unnamed gap,
        /// so they need their own range or explicit checks.
        /// </summary>
        public const int SCCCA_SYSTEM_FILESIZE = 250;
        public const int SCCCA_SYSTEM_FILECREATED = 251;
        public const int SCCCA_SYSTEM_FILEMODIFIED = 252;

        /// <summary>
        /// These navigation codes match the OIX_ANNOTATE_FIND values number for number (FIRST 0,
        /// LAST 1, PREV 2, NEXT 3), so a value from either run has the same name ending in the
        /// other.
        /// </summary>
        public const int OIX_ANNOTATION_GOTOFIRST = 0;
        public const int OIX_ANNOTATION_GOTOLAST = 1;
        public const int OIX_ANNOTATION_GOTOPREV = 2;
        public const int OIX_ANNOTATION_GOTONEXT = 3;

        /// <summary>
        /// These three values are the bits 1, 2 and 4 and can be combined into 7.
        /// SCCVW_USEFOREGROUND has the same value, 1, as SCCVW_USEPRINTERDC further down, so a bare
        /// 1 does not tell which run it belongs to.
        /// </summary>
        public const int SCCVW_USEFOREGROUND = 1;
        public const int SCCVW_USEBACKGROUND = 2;
        public const int SCCVW_USECHARATTR = 4;
        /// <summary>
        /// The horizontal names LINELEFT to PAGERIGHT reuse 3 to 6, the same numbers as LINEUP to
        /// PAGEDOWN, so SCCSB_LINELEFT == SCCSB_LINEUP and a stored 3 carries no horizontal or
        /// vertical sense. These are codes, not bits: LINEUP | LINEDOWN gives 7, which is
        /// SCCSB_POSITION. The document page steps are 10 and 11, and 8 and 9 have no name.
        /// </summary>
        public const int SCCSB_LINELEFT = 3;
        public const int SCCSB_LINERIGHT = 4;
        public const int SCCSB_PAGELEFT = 5;
        public const int SCCSB_PAGERIGHT = 6;
        public const int SCCSB_POSITION = 7;
        public const int SCCSB_TOP = 1;
        public const int SCCSB_BOTTOM = 2;
        public const int SCCSB_LINEUP = 3;
        public const int SCCSB_LINEDOWN = 4;
        public const int SCCSB_PAGEUP = 5;
        public const int SCCSB_PAGEDOWN = 6;
        public const int SCCSB_NEXTDOCPAGE = 10;
        public const int SCCSB_PREVDOCPAGE = 11;

        /// <summary>
        /// The zoom commands are codes 0 to 4, and SCCVW_ZOOM_NOP is 0, the value of an unset int.
        /// </summary>
        public const int SCCVW_ZOOM_NOP = 0;
        public const int SCCVW_ZOOM_IN = 1;
        public const int SCCVW_ZOOM_OUT = 2;
        public const int SCCVW_ZOOM_SELECTION = 3;
        public const int SCCVW_ZOOM_RESET = 4;
        /// <summary>
        /// The six print settings from SCCVW_USECOLLATE to SCCVW_USEABORTPROC are single bits (512,
        /// 32, 1024, 1, 2 and 128), declared out of order. All six together give 1699.
        /// </summary>
        public const int SCCVW_USECOLLATE = 512;
        public const int SCCVW_USEPRINTHEADER = 32;
        public const int SCCVW_USECOPIES = 1024;
        public const int SCCVW_USEPRINTERDC = 1;
        public const int SCCVW_USEPRINTERNAME = 2;
        public const int SCCVW_USEABORTPROC = 128;

        /// <summary>
        /// Three small runs share the numbers 1 and 2: CASE and NOCASE are 1 and 2, TOP, BOTTOM and
        /// CURRENT are 1, 2 and 4, FORWARD and BACK are 1 and 2, and SAME is 0. SCCVW_SEARCHCASE,
        /// SCCVW_SEARCHTOP and SCCVW_SEARCHFORWARD are all 1, so each value only means something in
        /// its own slot.
        /// </summary>
        public const int SCCVW_SEARCHCASE = 1;
        public const int SCCVW_SEARCHNOCASE = 2;
        public const int SCCVW_SEARCHTOP = 1;
        public const int SCCVW_SEARCHBOTTOM = 2;
        public const int SCCVW_SEARCHCURRENT = 4;
        public const int SCCVW_SEARCHFORWARD = 1;
        public const int SCCVW_SEARCHBACK = 2;
        public const int SCCVW_SEARCHSAME = 0;

        /// <summary>
        /// The IOTYPE values 1, 4 and 13 are codes, not bits: 13 is not OIX-style 1 | 4, which is
        /// 5, so these values must not be ORed together.
        /// </summary>
        public const int IOTYPE_OEMPATH = 1;
        public const int IOTYPE_UNICODEPATH = 4;
        public const int IOTYPE_REDIRECT = 13;

        /// <summary>
        /// The dialog ids lie between 539290 and 539299 but are declared out of order, and 539297
        /// has no name, so a range test over that span accepts one unnamed number.
        /// </summary>
        public const int SCCID_DISPLAYOPTIONSDIALOG = 539293;
        public const int SCCID_DISPLAYMOREDIALOG = 539294;
        public const int SCCID_PRINTOPTIONSDIALOG = 539290;
        public const int SCCID_PRINTMOREDIALOG = 539295;
        public const int SCCID_CLIPBOARDOPTIONSDIALOG = 539298;
        public const int SCCID_CLIPBOARDMOREDIALOG = 539299;
        public const int SCCID_PRINTDIALOG = 539291;
        public const int SCCID_PRINTSETUPDIALOG = 539296;
        public const int SCCID_SELECTFONTDIALOG = 539292;

        /// <summary>
        /// The two file access kinds are codes 1 and 2, and there is no 0 among them.
        /// </summary>
        public const int OIT_FILEACCESS_PASSWORD = 1;
        public const int OIT_FILEACCESS_NOTESID = 2;
        /// <summary>
        /// The SCCID_ and SCCOPT_ option numbers are declared mostly alphabetically, not by value.
        /// They range from 75566 (SCCID_RESOURCELIBRARYID) up to 342980
        /// (SCCID_DEFAULTINPUTCHARSET). They are unrelated in size to the setting values declared
        /// above; SCCID_ANTIALIAS, for instance, is 273254, while the anti-alias settings are 0 and
        /// 1.
        /// </summary>
        public const int SCCID_ANTIALIAS = 273254;
        public const int SCCID_ARCSORTORDER = 338582;
        public const int SCCID_BMPDITHER = 337992;
        public const int SCCID_BMPFITMODE = 337993;
        public const int SCCID_BMPPRINTASPECT = 337990;
        public const int SCCID_BMPPRINTBORDER = 337991;
        public const int SCCID_BMPROTATION = 337980;
        public const int SCCID_DEFAULTCLIPBOARDFONT = 338382;
        public const int SCCID_DBCLIPBOARD = 338284;
        public const int SCCID_DBDRAFTMODE = 338286;
        public const int SCCID_DBFIELDNAMESTOCLIP = 338285;
        public const int SCCID_DBPRINTFITTOPAGE = 338287;
        public const int SCCID_DBPRINTGRIDLINES = 338282;
        public const int SCCID_DBPRINTHEADINGS = 338283;
        public const int SCCID_DBSHOWGRIDLINES = 338281;
        public const int SCCID_DEFAULTINPUTCHARSET = 342980;
        public const int SCCID_DIALOGFLAGS = 338481;
        public const int SCCID_DEFAULTDISPLAYFONT = 337780;
        public const int SCCID_DOCUMENTMEMORYMODE = 338490;
        public const int SCCID_WPDISABLEEMAILHEADER = 337891;
        public const int SCCID_OLEFLAGS = 338485;
        public const int SCCID_FALLBACKFORMAT = 337785;
        public const int SCCID_FIFLAGS = 338486;
        public const int SCCID_FILTERJPG = 273247;
        public const int SCCID_FILTERLZW = 273246;
        public const int SCCID_IGNORE_PASSWORD = 273253;
        public const int SCCID_HTML_COND_COMMENT_MODE = 338792;
        /// <summary>
        /// The SCCOPT_ prefix appears both here, on option numbers that sit among the SCCID_ names,
        /// and earlier on SCCOPT_FLAGS_ISODATETIMES, a flag worth 1. The prefix alone does not tell
        /// which kind of value a name holds.
        /// </summary>
        public const int SCCOPT_PDF_FILTER_REORDER_BIDI = 338791;
        public const int SCCID_FONTSCALINGFACTOR = 337795;
        public const int SCCOPT_FORMATFLAGS = 273264;
        public const int SCCID_SCROLLFLAGS = 338484;
        public const int SCCID_VECZOOM = 338084;
        public const int SCCID_BMPZOOM = 337994;
        public const int SCCID_INTLFLAGS = 338483;
        public const int SCCID_PARSEXMPMETADATA = 338786;
        public const int SCCID_PRINTCOLLATE = 337791;
        public const int SCCID_PRINTCOPIES = 337792;
        public const int SCCID_PRINTENDPAGE = 337790;
        public const int SCCID_DEFAULTPRINTFONT = 337783;
        public const int SCCID_PRINTJOBNAME = 337787;
        public const int SCCID_DEFAULTPRINTMARGINS = 337782;
        public const int SCCID_PRINTSTARTPAGE = 337789;
        public const int SCCID_REORDERMETHOD = 338731;
        public const int SCCID_RESOURCELIBRARYID = 75566;
        public const int SCCID_SSCLIPBOARD = 338184;
        public const int SCCID_SSDRAFTMODE = 338187;
        public const int SCCID_SSPRINTDIRECTION = 338192;
        public const int SCCID_SSPRINTFITTOPAGE = 338188;
        public const int SCCID_SSPRINTGRIDLINES = 338182;
        public const int SCCID_SSPRINTHEADINGS = 338183;
        public const int SCCID_SSPRINTSCALEPERCENT = 338189;
        public const int SCCID_SSPRINTSCALEXHIGH = 338190;
        public const int SCCID_SSPRINTSCALEXWIDE = 338191;
        public const int SCCID_SSSHOWGRIDLINES = 338181;
        public const int SCCOPT_SSSHOWHIDDENCELLS = 338195;
        public const int SCCID_SYSTEMFLAGS = 338482;
        public const int SCCID_TIMEZONE = 338691;
        public const int SCCID_TOCLIPBOARD = 338381;
        public const int SCCID_UNMAPPABLECHAR = 277344;
        public const int SCCID_USEDOCPAGESETTINGS = 337794;
        public const int SCCID_VECFITMODE = 338083;
        public const int SCCID_VECPRINTASPECT = 338081;
        public const int SCCID_VECPRINTBACKGROUND = 338088;
        public const int SCCID_VECPRINTBORDER = 338082;
        public const int SCCID_VECSHOWBACKGROUND = 338087;
        public const int SCCID_WHATTOPRINT = 337788;
        public const int SCCID_WPDISPLAYMODE = 337881;
        public const int SCCID_WPEMAILHEADEROUTPUT = 337892;
        public const int SCCID_WPFITMODE = 337886;
        public const int SCCID_WPWRAPTOWINDOW = 337887;

        /// <summary>
        /// IOERR_OK is 0 and each named failure code is negative (-1, -7, -9, -10 and -19), so a
        /// result below zero is never IOERR_OK. The negatives are not consecutive, so a range test
        /// over -1 to -19 also accepts unnamed values.
        /// </summary>
        public const int IOERR_OK = 0;
        public const int IOERR_UNKNOWN = -1;
        public const int IOERR_EOF = -9;
        public const int IOERR_BADINFOID = -7;
        public const int IOERR_INSUFFICIENTBUFFER = -19;
        public const int IOERR_FALSE = -10;

        /// <summary>
        /// TOP is 0, CURRENT 1 and BOTTOM 2, declared out of numeric order. These are the same
        /// numbers that System.IO.SeekOrigin uses for Begin, Current and End.
        /// </summary>
        public const int IOSEEK_TOP = 0;
        public const int IOSEEK_BOTTOM = 2;
        public const int IOSEEK_CURRENT = 1;

        /// <summary>
        /// The GETINFO values 3, 4, 6 and 27 to 29 are separate codes, declared out of order, not
        /// bits to combine.
        /// </summary>
        public const int IOGETINFO_FILENAME = 3;
        public const int IOGETINFO_PATHNAME = 6;
        public const int IOGETINFO_ISOLE2STORAGE = 4;
        public const int IOGETINFO_DPATHNAME = 27;
        public const int IOGETINFO_GENSECONDARYDP = 28;
        public const int IOGETINFO_GENSECONDARYFULLDP = 29;

        /// <summary>
        /// OIX_TRUE is 1 and OIX_FALSE is 0, but OIX_DIALOG_OK is 0 and OIX_DIALOG_CANCEL is 1. A
        /// dialog result compared against OIX_TRUE therefore reads CANCEL as true and OK as false.
        /// </summary>
        public const int OIX_TRUE = 1;
        public const int OIX_FALSE = 0;
        public const int OIX_DIALOG_OK = 0;
        public const int OIX_DIALOG_CANCEL = 1;

        /// <summary>
        /// The FI_ values are identifiers, not bits, declared in blocks of nearby numbers. Between
        /// FI_WORD4 (1000) and FI_SEARCHHTML (1199), the numbers 1042, 1052, 1152, 1164, 1169, 1176
        /// and 1183 have no name. The count of names in a block is therefore less than its numeric
        /// span, and a range test accepts unnamed values.
        /// </summary>
        public const int FI_WORD4 = 1000;
        public const int FI_WORD5 = 1001;
        public const int FI_WORDSTAR5 = 1002;
        public const int FI_WORDSTAR4 = 1003;
        public const int FI_WORDSTAR2000 = 1004;
        public const int FI_WORDPERFECT5 = 1005;
        public const int FI_MULTIMATE36 = 1006;
        public const int FI_MULTIMATEADV = 1007;
        public const int FI_RFT = 1008;
        public const int FI_TXT = 1009;
        public const int FI_SMART = 1010;
        public const int FI_SAMNA = 1011;
        public const int FI_PFSWRITEA = 1012;
        public const int FI_PFSWRITEB = 1013;
        public const int FI_PROWRITE1 = 1014;
        public const int FI_PROWRITE2 = 1015;
        public const int FI_IBMWRITING = 1016;
        public const int FI_FIRSTCHOICE = 1017;
        public const int FI_WORDMARC = 1018;
        public const int FI_DIF = 1019;
        public const int FI_VOLKSWRITER = 1020;
        public const int FI_DX = 1021;
        public const int FI_SPRINT = 1022;
        public const int FI_WORDPERFECT42 = 1023;
        public const int FI_TOTALWORD = 1024;
        public const int FI_IWP = 1025;
        public const int FI_WORDSTAR55 = 1026;
        public const int FI_WANGWPS = 1027;
        public const int FI_RTF = 1028;
        public const int FI_MACWORD3 = 1029;
        public const int FI_MACWORD4 = 1030;
        public const int FI_MASS11PC = 1031;
        public const int FI_MACWRITEII = 1032;
        public const int FI_XYWRITE = 1033;
        public const int FI_FFT = 1034;
        public const int FI_MACWORDPERFECT = 1035;
        public const int FI_DISPLAYWRITE4 = 1036;
        public const int FI_MASS11VAX = 1037;
        public const int FI_WORDPERFECT51 = 1038;
        public const int FI_MULTIMATE40 = 1039;
        public const int FI_QAWRITE = 1040;
        public const int FI_MULTIMATENOTE = 1041;
        public const int FI_PCFILELETTER = 1043;
        public const int FI_MANUSCRIPT1 = 1044;
        public const int FI_MANUSCRIPT2 = 1045;
        public const int FI_ENABLEWP = 1046;
        public const int FI_WINWRITE = 1047;
        public const int FI_WORKS1 = 1048;
        public const int FI_WORKS2 = 1049;
        public const int FI_WORDSTAR6 = 1050;
        public const int FI_OFFICEWRITER = 1051;
        public const int FI_DISPLAYWRITE5 = 1053;
        public const int FI_WINWORD1 = 1054;
        public const int FI_WINWORD1COMPLEX = 1055;
        public const int FI_AMI = 1056;
        public const int FI_AMIPRO = 1057;
        public const int FI_FIRSTCHOICE3 = 1058;
        public const int FI_MACWORDPERFECT2 = 1059;
        public const int FI_MACWORKSWP2 = 1060;
        public const int FI_PROWRITEPLUS = 1061;
        public const int FI_LEGACY = 1062;
        public const int FI_SIGNATURE = 1063;
        public const int FI_WINWORDSTAR = 1064;
        public const int FI_WINWORD2 = 1065;
        public const int FI_JUSTWRITE = 1066;
        public const int FI_WORDSTAR7 = 1067;
        public const int FI_WINWORKSWP = 1068;
        public const int FI_JUSTWRITE2 = 1069;
        public const int FI_AMICLIP = 1070;
        public const int FI_LEGACYCLIP = 1071;
        public const int FI_PROWRITEPLUSCLIP = 1072;
        public const int FI_MACWORD5 = 1073;
        public const int FI_ENABLEWP4 = 1074;
        public const int FI_WORDPERFECT6 = 1075;
        public const int FI_WORD6 = 1076;
        public const int FI_DX31 = 1077;
        public const int FI_WPFENCRYPT = 1078;
        public const int FI_QAWRITE3 = 1079;
        public const int FI_MACWORDPERFECT3 = 1080;
        public const int FI_CEOWORD = 1081;
        public const int FI_WINWORD6 = 1082;
        public const int FI_WORDPERFECT51J = 1083;
        public const int FI_ICHITARO3 = 1084;
        public const int FI_ICHITARO4 = 1085;
        public const int FI_WINWORD1J = 1086;
        public const int FI_WINWORD5J = 1087;
        public const int FI_MATSU4 = 1088;
        public const int FI_MATSU5 = 1089;
        public const int FI_P1 = 1090;
        public const int FI_RTFJ = 1091;
        public const int FI_CEOWRITE = 1092;
        public const int FI_WINWORKSWP3 = 1093;
        public const int FI_WORDPAD = 1094;
        public const int FI_WPFUNKNOWN = 1095;
        public const int FI_WINWORD2_OLECONV = 1096;
        public const int FI_WORDPERFECT61 = 1097;
        public const int FI_FTDF = 1098;
        public const int FI_WORDPERFECT5E = 1099;
        public const int FI_WORDPERFECT6E = 1100;
        public const int FI_HTML = 1101;
        public const int FI_WINWORD7 = 1102;
        public const int FI_AREHANGEUL = 1103;
        public const int FI_HANA = 1104;
        public const int FI_WINWORKSWP4 = 1105;
        public const int FI_PERFECTWORKS1 = 1106;
        public const int FI_WORDPERFECT7 = 1107;
        public const int FI_WORDPRO = 1108;
        public const int FI_HTML_LATIN2 = 1109;
        public const int FI_HTML_JAPANESESJIS = 1110;
        public const int FI_HTML_JAPANESEEUC = 1111;
        public const int FI_HTML_CHINESEBIG5 = 1112;
        public const int FI_HTML_CHINESEEUC = 1113;
        public const int FI_HTML_CHINESEGB = 1114;
        public const int FI_HTML_KOREANHANGUL = 1115;
        public const int FI_HTML_CYRILLIC1251 = 1116;
        public const int FI_HTML_CYRILLICKOI8 = 1117;
        public const int FI_CYRILLIC1251 = 1118;
        public const int FI_CYRILLICKOI8 = 1119;
        public const int FI_WWRITE_SHIFTJIS = 1120;
        public const int FI_WWRITE_CHINESEGB = 1121;
        public const int FI_WWRITE_HANGEUL = 1122;
        public const int FI_WWRITE_CHINESEBIG5 = 1123;
        public const int FI_WPSPLUS = 1124;
        public const int FI_MACWORD6 = 1125;
        public const int FI_WINWORD97 = 1126;
        public const int FI_RAINBOW = 1127;
        public const int FI_INTERLEAF = 1128;
        public const int FI_MIFF3 = 1129;
        public const int FI_MIFF4 = 1130;
        public const int FI_MIFF5 = 1131;
        public const int FI_TEXTMAIL = 1132;
        public const int FI_MACWORD97 = 1133;
        public const int FI_INTERLEAFJ = 1134;
        public const int FI_MIFF3J = 1135;
        public const int FI_MIFF4J = 1136;
        public const int FI_MIFF5J = 1137;
        public const int FI_MIFF55 = 1138;
        public const int FI_WORDPERFECT8 = 1139;
        public const int FI_ICHITARO8 = 1140;
        public const int FI_VCARD = 1141;
        public const int FI_HTML_CSS = 1142;
        public const int FI_OUTLOOK_MSG_MAIL = 1143;
        public const int FI_POCKETWORD = 1144;
        public const int FI_WORDPRO97 = 1145;
        public const int FI_WINWORD2000 = 1146;
        public const int FI_W2KHTML = 1147;
        public const int FI_XL2KHTML = 1148;
        public const int FI_PP2KHTML = 1149;
        public const int FI_XML = 1150;
        public const int FI_WML = 1151;
        public const int FI_HTML_JAPANESEJIS = 1153;
        public const int FI_WML_CHINESEBIG5 = 1154;
        public const int FI_WML_CHINESEEUC = 1155;
        public const int FI_WML_CHINESEGB = 1156;
        public const int FI_WML_CYRILLIC1251 = 1157;
        public const int FI_WML_CYRILLICKOI8 = 1158;
        public const int FI_WML_JAPANESEJIS = 1159;
        public const int FI_WML_JAPANESESJIS = 1160;
        public const int FI_WML_JAPANESEEUC = 1161;
        public const int FI_WML_KOREANHANGUL = 1162;
        public const int FI_WML_LATIN2 = 1163;
        public const int FI_STAROFFICEWRITER52 = 1165;
        public const int FI_MIFF6 = 1166;
        public const int FI_MIFF6J = 1167;
        public const int FI_MIFF = 1168;
        public const int FI_TEXT = 1170;
        public const int FI_HDML = 1171;
        public const int FI_CHTML = 1172;
        public const int FI_XHTMLB = 1173;
        public const int FI_HTMLAG = 1174;
        public const int FI_HTMLWCA = 1175;
        public const int FI_POCKETWORD20 = 1177;
        public const int FI_WIRELESSHTML = 1178;
        public const int FI_HANGULWP97 = 1179;
        public const int FI_HANGULWP2002 = 1180;
        public const int FI_HTMLUNICODE = 1181;
        public const int FI_XML_DOCTYPE_HTML = 1182;
        public const int FI_EBCDIC = 1184;
        public const int FI_WINWORD2002 = 1185;
        public const int FI_WINWORD2003 = 1186;
        public const int FI_MIME = 1187;
        public const int FI_STAROFFICEWRITER6 = 1188;
        public const int FI_OUTLOOK_PST = 1189;
        public const int FI_XHTML = 1190;
        public const int FI_MSWORKS2000 = 1191;
        public const int FI_MIMEMAIL = 1192;
        public const int FI_MIMENEWS = 1193;
        public const int FI_MIMEOUTLOOKNEWS = 1194;
        public const int FI_MIMEOUTLOOKEML = 1195;
        public const int FI_VCAL = 1196;
        public const int FI_TNEF = 1197;
        public const int FI_MHTML = 1198;
        public const int FI_SEARCHHTML = 1199;

        /// <summary>
        /// This block resumes at 1301, not 1200, because 1200 to 1232 belong to the block that
        /// starts at FI_SMARTDATA further down. As declared, FI_ENCRYPTED_WORD2010 (1355) sits
        /// between 1339 and 1341, leaving 1340 unnamed, so declaration order here is not value
        /// order.
        /// </summary>
        public const int FI_PSTF = 1301;
        public const int FI_PST_2003 = 1302;
        public const int FI_PAB_2002 = 1303;
        public const int FI_YAHOOIM = 1306;
        public const int FI_WORDXML2003 = 1307;
        public const int FI_STAROFFICEWRITER8 = 1309;
        public const int FI_OUTLOOK_OFT_MAIL = 1311;
        public const int FI_WINWORD2007 = 1312;
        public const int FI_ENCRYPTED_WORD2007 = 1313;
        public const int FI_WINWORDTEMPLATE2007 = 1314;
        public const int FI_DRM_UNKNOWN = 1316;
        public const int FI_DRM_WORD = 1317;
        public const int FI_DRM_WORD2007 = 1318;
        public const int FI_XMP = 1320;
        public const int FI_OPENOFFICEWRITER1 = 1323;
        public const int FI_OPENOFFICEWRITER2 = 1324;
        public const int FI_SYMPHONYDOCUMENT = 1325;
        public const int FI_WINWORD2007_MACRO = 1327;
        public const int FI_WINWORDTEMPLATE2007_MACRO = 1328;
        public const int FI_MSWORDPICTURE = 1329;
        public const int FI_XMPS = 1330;
        public const int FI_OPENOFFICEWRITER3 = 1331;
        public const int FI_STAROFFICEWRITER9 = 1332;
        public const int FI_ORACLEOPENOFFICEWRITER3 = 1333;
        public const int FI_SAMSUNGJUNGUM = 1334;
        public const int FI_KINGSOFTWRITER = 1335;
        public const int FI_WINWORD2010 = 1336;
        public const int FI_WINWORDTEMPLATE2010 = 1337;
        public const int FI_WINWORD2010_MACRO = 1338;
        public const int FI_WINWORDTEMPLATE2010_MACRO = 1339;
        public const int FI_ENCRYPTED_WORD2010 = 1355;
        public const int FI_TRILLIAN_TEXT = 1341;
        public const int FI_TRILLIAN_XML = 1342;
        public const int FI_LIVEMESSENGER = 1343;
        public const int FI_AOLMESSENGER = 1344;
        public const int FI_OUTLOOK_MSG_APPT = 1345;
        public const int FI_OUTLOOK_OFT_APPT = 1346;
        public const int FI_OUTLOOK_MSG_JOURNAL = 1347;
        public const int FI_OUTLOOK_OFT_JOURNAL = 1348;
        public const int FI_OUTLOOK_MSG_CONTACT = 1349;
        public const int FI_OUTLOOK_OFT_CONTACT = 1350;
        public const int FI_OUTLOOK_MSG_NOTE = 1351;
        public const int FI_OUTLOOK_OFT_NOTE = 1352;
        public const int FI_OUTLOOK_MSG_TASK = 1353;
        public const int FI_OUTLOOK_OFT_TASK = 1354;
        public const int FI_EMLX = 1356;
        public const int FI_OUTLOOK_MSG_NDR = 1357;
        public const int FI_OUTLOOK_OFT_NDR = 1358;
        public const int FI_OUTLOOK_MSG_POST = 1359;
        public const int FI_OUTLOOK_OFT_POST = 1360;
        public const int FI_OUTLOOK_MSG_DISTLIST = 1361;
        public const int FI_OUTLOOK_OFT_DISTLIST = 1362;
        public const int FI_OUTLOOK_MSG_CDSMAIL = 1363;
        public const int FI_OUTLOOK_OFT_CDSMAIL = 1364;
        public const int FI_OUTLOOK_MSG_ODSMAIL = 1365;
        public const int FI_OUTLOOK_OFT_ODSMAIL = 1366;
        public const int FI_IWORK_PAGES = 1367;
        public const int FI_IWORK_PAGES_PREVIEW = 1368;
        public const int FI_SMIME = 1370;
        public const int FI_SMIME_CLEAR = 1371;
        public const int FI_WINWORD2013 = 1372;
        public const int FI_WINWORDTEMPLATE2013 = 1373;
        public const int FI_WINWORD2013_MACRO = 1374;
        public const int FI_WINWORDTEMPLATE2013_MACRO = 1375;

        /// <summary>
        /// This block fills 1200 to 1232 without gaps and starts right after FI_SEARCHHTML (1199).
        /// A range test ending at 1199 or starting at 1200 therefore needs an exact bound to avoid
        /// crossing into the neighbouring block.
        /// </summary>
        public const int FI_SMARTDATA = 1200;
        public const int FI_DBASE3 = 1201;
        public const int FI_DBASE4 = 1202;
        public const int FI_FRAMEWORKIII = 1203;
        public const int FI_WORKSDATA = 1204;
        public const int FI_DATAEASE = 1205;
        public const int FI_PARADOX3 = 1206;
        public const int FI_PARADOX35 = 1207;
        public const int FI_QADBASE = 1208;
        public const int FI_REFLEX = 1209;
        public const int FI_RBASEV = 1210;
        public const int FI_RBASE5000 = 1211;
        public const int FI_RBASEFILE1 = 1212;
        public const int FI_RBASEFILE3 = 1213;
        public const int FI_FIRSTCHOICE_DB = 1214;
        public const int FI_MACWORKSDB2 = 1215;
        public const int FI_WINWORKSDB = 1216;
        public const int FI_PARADOX4 = 1217;
        public const int FI_ACCESS1 = 1218;
        public const int FI_CEODB = 1219;
        public const int FI_WINWORKSDB3 = 1220;
        public const int FI_WINWORKSDB4 = 1221;
        public const int FI_ACCESS7 = 1222;
        public const int FI_MSPROJECT98 = 1223;
        public const int FI_MSPROJECT2000 = 1224;
        public const int FI_MSPROJECT2002 = 1225;
        public const int FI_MSPROJECT2007 = 1226;
        public const int FI_LOTUSNOTESDB = 1227;
        public const int FI_MSPROJECT2010 = 1228;
        public const int FI_ACCESS2000 = 1229;
        public const int FI_ACCESS2007 = 1230;
        public const int FI_ACCESSWEBDATABASE = 1231;
        public const int FI_ACCESS2007TEMPLATES = 1232;

        /// <summary>
        /// This block fills 1400 to 1493 without a gap, so 1400 &lt;= id &amp;&amp; id &lt;= 1493
        /// selects exactly these names.
        /// </summary>
        public const int FI_SYMPHONY1 = 1400;
        public const int FI_123R1 = 1401;
        public const int FI_123R2 = 1402;
        public const int FI_123R3 = 1403;
        public const int FI_SMARTSHEET = 1404;
        public const int FI_EXCEL = 1405;
        public const int FI_ENABLESHEET = 1406;
        public const int FI_WORKSSHEET = 1407;
        public const int FI_VPPLANNER = 1408;
        public const int FI_TWIN = 1409;
        public const int FI_SUPERCALC5 = 1410;
        public const int FI_QUATTROPRO = 1411;
        public const int FI_QUATTRO = 1412;
        public const int FI_PFS_PLAN = 1413;
        public const int FI_FIRSTCHOICE_SS = 1414;
        public const int FI_EXCEL3 = 1415;
        public const int FI_GENERIC_WKS = 1416;
        public const int FI_MACWORKSSS2 = 1417;
        public const int FI_WINWORKSSS = 1418;
        public const int FI_EXCEL4 = 1419;
        public const int FI_QUATTROPROWIN = 1420;
        public const int FI_123R4 = 1421;
        public const int FI_QUATTROPRO1J = 1422;
        public const int FI_CEOSS = 1423;
        public const int FI_EXCEL5 = 1424;
        public const int FI_MULTIPLAN4 = 1425;
        public const int FI_WINWORKSSS3 = 1426;
        public const int FI_QUATTROPRO4 = 1427;
        public const int FI_QUATTROPRO5 = 1428;
        public const int FI_QUATTROPRO6 = 1429;
        public const int FI_123R2OS2 = 1430;
        public const int FI_123R2OS2CHART = 1431;
        public const int FI_WINWORKSSS4 = 1432;
        public const int FI_QUATTROPRO7NB = 1433;
        public const int FI_QUATTROPRO7GR = 1434;
        public const int FI_123R6 = 1435;
        public const int FI_MACEXCEL4 = 1436;
        public const int FI_MACEXCEL5 = 1437;
        public const int FI_EXCEL97 = 1438;
        public const int FI_EXCEL3WORKBOOK = 1439;
        public const int FI_EXCEL4WORKBOOK = 1440;
        public const int FI_MACEXCEL4WORKBOOK = 1441;
        public const int FI_REGMACEXCEL4WB = 1442;
        public const int FI_123R9 = 1443;
        public const int FI_QUATTROPRO8 = 1444;
        public const int FI_QUATTROPRO9NB = 1445;
        public const int FI_EXCEL2000 = 1446;
        public const int FI_QUATTROPRO10NB = 1447;
        public const int FI_EXCEL2002 = 1448;
        public const int FI_STAROFFICECALC52 = 1449;
        public const int FI_QUATTROPRO11NB = 1450;
        public const int FI_EXCEL2003 = 1451;
        public const int FI_STAROFFICECALC6 = 1452;
        public const int FI_QUATTROPRO12NB = 1453;
        public const int FI_STAROFFICECALC8 = 1454;
        public const int FI_EXCEL2007 = 1455;
        public const int FI_ENCRYPTED_EXCEL2007 = 1456;
        public const int FI_EXCEL2007_BINARY = 1457;
        public const int FI_DRM_EXCEL = 1458;
        public const int FI_DRM_EXCEL2007 = 1459;
        public const int FI_MSWORKSSS6 = 1460;
        public const int FI_OPENOFFICECALC1 = 1461;
        public const int FI_OPENOFFICECALC2 = 1462;
        public const int FI_SYMPHONYSPREADSHEET = 1463;
        public const int FI_EXCELTEMPLATE2007 = 1464;
        public const int FI_EXCEL2007_MACRO = 1465;
        public const int FI_EXCELTEMPLATE2007_MACRO = 1466;
        public const int FI_EXCELXML2003 = 1467;
        public const int FI_OPENOFFICECALC3 = 1468;
        public const int FI_QUATTROPROX4NB = 1469;
        public const int FI_ENCRYPTED_EXCEL2007_BINARY = 1470;
        public const int FI_EXCEL2007_ADDINMACRO = 1471;
        public const int FI_DIFSS = 1472;
        public const int FI_STAROFFICECALC9 = 1473;
        public const int FI_ORACLEOPENOFFICECALC3 = 1474;
        public const int FI_KINGSOFTSPREADSHEETS = 1475;
        public const int FI_EXCEL2010 = 1476;
        public const int FI_EXCEL2010_MACRO = 1477;
        public const int FI_EXCELTEMPLATE2010 = 1478;
        public const int FI_EXCELTEMPLATE2010_MACRO = 1479;
        public const int FI_EXCEL2010_ADDINMACRO = 1480;
        public const int FI_EXCEL2010_BINARY = 1481;
        public const int FI_ENCRYPTED_EXCEL2010 = 1482;
        public const int FI_ENCRYPTED_EXCEL2010_BINARY = 1483;
        public const int FI_QUATTROPROX5NB = 1484;
        public const int FI_IWORK_NUMBERS = 1485;
        public const int FI_IWORK_NUMBERS_PREVIEW = 1486;
        public const int FI_EXCELXML2007 = 1487;
        public const int FI_EXCEL2013 = 1488;
        public const int FI_EXCEL2013_MACRO = 1489;
        public const int FI_EXCELTEMPLATE2013 = 1490;
        public const int FI_EXCELTEMPLATE2013_MACRO = 1491;
        public const int FI_EXCEL2013_ADDINMACRO = 1492;
        public const int FI_EXCEL2013_BINARY = 1493;

        /// <summary>
        /// This block runs from 1500 to 1647 with only 1519 unnamed, then continues far higher at
        /// FI_AUTOCADDWG2008. Its members are therefore split between two distant numeric spans.
        /// </summary>
        public const int FI_BMP = 1500;
        public const int FI_TIFF = 1501;
        public const int FI_PCX = 1502;
        public const int FI_GIF = 1503;
        public const int FI_EPSTIFF = 1504;
        public const int FI_CCITTGRP3 = 1505;
        public const int FI_MACPICT2 = 1506;
        public const int FI_WPG = 1507;
        public const int FI_WINDOWSMETA = 1508;
        public const int FI_LOTUSPIC = 1509;
        public const int FI_MACPICT1 = 1510;
        public const int FI_AMIDRAW = 1511;
        public const int FI_TARGA = 1512;
        public const int FI_GEMIMG = 1513;
        public const int FI_OS2DIB = 1514;
        public const int FI_WINDOWSICON = 1515;
        public const int FI_WINDOWSCURSOR = 1516;
        public const int FI_MICROGRAFX = 1517;
        public const int FI_MACPAINT = 1518;
        public const int FI_CORELDRAW2 = 1520;
        public const int FI_CORELDRAW3 = 1521;
        public const int FI_HPGL = 1522;
        public const int FI_HARVARDDOS3 = 1523;
        public const int FI_HARVARDDOS2 = 1524;
        public const int FI_HARVARDDOS3PRS = 1525;
        public const int FI_FREELANCE = 1526;
        public const int FI_WPG2 = 1527;
        public const int FI_CGM = 1528;
        public const int FI_EXCELCHART = 1529;
        public const int FI_EXCEL3CHART = 1530;
        public const int FI_EXCEL4CHART = 1531;
        public const int FI_CANDY4 = 1532;
        public const int FI_HANAKO1 = 1533;
        public const int FI_HANAKO2 = 1534;
        public const int FI_JPEGFIF = 1535;
        public const int FI_EXCEL5CHART = 1536;
        public const int FI_CORELDRAW4 = 1537;
        public const int FI_POWERPOINT4 = 1538;
        public const int FI_DCX = 1539;
        public const int FI_POWERPOINT3 = 1540;
        public const int FI_CORELDRAW5 = 1541;
        public const int FI_OS2METAFILE = 1542;
        public const int FI_POWERPOINT7 = 1543;
        public const int FI_DXFA = 1544;
        public const int FI_DXFB = 1545;
        public const int FI_DXB = 1546;
        public const int FI_FREELANCE3 = 1547;
        public const int FI_POWERPOINTMAC3 = 1548;
        public const int FI_POWERPOINTMAC4 = 1549;
        public const int FI_PRESENTATIONS = 1550;
        public const int FI_OS2WARPBMP = 1551;
        public const int FI_AUTOCADDWG12 = 1552;
        public const int FI_AUTOCADDWG13 = 1553;
        public const int FI_ILLUSTRATOR = 1554;
        public const int FI_PRESENTATIONS7 = 1555;
        public const int FI_WPG7 = 1556;
        public const int FI_PDF = 1557;
        public const int FI_FRAMEMAKER = 1558;
        public const int FI_SUNRASTER = 1559;
        public const int FI_AUTOSHADE = 1560;
        public const int FI_KODAKPCD = 1561;
        public const int FI_EXTPOWERPOINT4 = 1562;
        public const int FI_EXTPOWERPOINTMAC4 = 1563;
        public const int FI_ENHWINDOWSMETA = 1564;
        public const int FI_GEM = 1565;
        public const int FI_POWERPOINTMACB3 = 1566;
        public const int FI_POWERPOINTMACB4 = 1567;
        public const int FI_HARVARDWINDOWS = 1568;
        public const int FI_IGES = 1569;
        public const int FI_IBMPIF = 1570;
        public const int FI_XBITMAP = 1571;
        public const int FI_XPIXMAP = 1572;
        public const int FI_CALSRASTER = 1573;
        public const int FI_PNG = 1574;
        public const int FI_XDUMP = 1575;
        public const int FI_CORELDRAWCLIPART = 1576;
        public const int FI_HPGALLERY = 1577;
        public const int FI_GDF = 1578;
        public const int FI_DESIGNER = 1579;
        public const int FI_POSTSCRIPT = 1580;
        public const int FI_POWERPOINT97 = 1581;
        public const int FI_CORELDRAW6 = 1582;
        public const int FI_CORELDRAW7 = 1583;
        public const int FI_PDFMACBIN = 1584;
        public const int FI_AUTOCADDWG = 1585;
        public const int FI_VISIO4 = 1586;
        public const int FI_AUTOCADDWG14 = 1587;
        public const int FI_PBM = 1588;
        public const int FI_PGM = 1589;
        public const int FI_PPM = 1590;
        public const int FI_ADOBEPHOTOSHOP = 1591;
        public const int FI_POWERPOINT9597 = 1592;
        public const int FI_PAINTSHOPPRO = 1593;
        public const int FI_FLASHPIX = 1594;
        public const int FI_VISIO5 = 1595;
        public const int FI_CORELDRAW8 = 1596;
        public const int FI_VISIO6 = 1597;
        public const int FI_CORELDRAW9 = 1598;
        public const int FI_PROGRESSIVEJPEG = 1599;
        public const int FI_POWERPOINT2000 = 1600;
        public const int FI_DGN = 1601;
        public const int FI_BMP5 = 1602;
        public const int FI_WBMP = 1603;
        public const int FI_MIFFG = 1604;
        public const int FI_POWERPOINT2 = 1605;
        public const int FI_WPG10 = 1606;
        public const int FI_VISIO3 = 1607;
        public const int FI_DESIGNER7 = 1608;
        public const int FI_PDFIMAGE = 1609;
        public const int FI_STAROFFICEIMPRESS52 = 1610;
        public const int FI_ILLUSTRATOR9 = 1611;
        public const int FI_AUTOCADDWG2000 = 1612;
        public const int FI_AUTOCADDWG2DOT5 = 1613;
        public const int FI_AUTOCADDWG2DOT6 = 1614;
        public const int FI_AUTOCADDWG9 = 1615;
        public const int FI_AUTOCADDWG10 = 1616;
        public const int FI_QUARKEXP_MAC30 = 1617;
        public const int FI_QUARKEXP_MAC31 = 1618;
        public const int FI_QUARKEXP_MAC32 = 1619;
        public const int FI_QUARKEXP_MAC33 = 1620;
        public const int FI_QUARKEXP_MAC40 = 1621;
        public const int FI_QUARKEXP_WIN33 = 1622;
        public const int FI_QUARKEXP_WIN40 = 1623;
        public const int FI_QUARKEXP_WIN50 = 1624;
        public const int FI_EXPORTIMAGE = 1625;
        public const int FI_STAROFFICEDRAW6 = 1626;
        public const int FI_STAROFFICEIMPRESS6 = 1627;
        public const int FI_JBIG2 = 1628;
        public const int FI_CORELDRAW10 = 1629;
        public const int FI_CORELDRAW11 = 1630;
        public const int FI_VISIO2003 = 1631;
        public const int FI_STAROFFICEDRAW8 = 1632;
        public const int FI_STAROFFICEIMPRESS8 = 1633;
        public const int FI_AUTOCADDWG2004 = 1634;
        public const int FI_POWERPOINT2007 = 1635;
        public const int FI_MICROSOFT_XPS = 1636;
        public const int FI_ENCRYPTED_PPT2007 = 1637;
        public const int FI_AUTOCADDWG2007 = 1638;
        public const int FI_OS2V2BMP = 1639;
        public const int FI_SVM = 1640;
        public const int FI_EFAX = 1641;
        public const int FI_DRM_POWERPOINT = 1642;
        public const int FI_DRM_POWERPOINT2007 = 1643;
        public const int FI_AUTODESK_DWF = 1644;
        public const int FI_CORELDRAW12 = 1645;
        public const int FI_JPEG2000 = 1646;
        public const int FI_ADOBEINDESIGN = 1647;
        /// <summary>
        /// FI_AUTOCADDWG2008 jumps to 2200, and the names after it fill 2200 to 2243.
        /// FI_ORACLEOPENOFFICEIMPRESS3 (2220) is declared before FI_STAROFFICEDRAW9 (2219), so
        /// these too are out of value order.
        /// </summary>
        public const int FI_AUTOCADDWG2008 = 2200;
        public const int FI_PUBLISHER2003 = 2201;
        public const int FI_PUBLISHER2007 = 2202;
        public const int FI_OPENOFFICEIMPRESS1 = 2203;
        public const int FI_OPENOFFICEIMPRESS2 = 2204;
        public const int FI_SYMPHONYPRESENTATION = 2205;
        public const int FI_OPENOFFICEDRAW1 = 2206;
        public const int FI_OPENOFFICEDRAW2 = 2207;
        public const int FI_POWERPOINTTEMPLATE2007 = 2208;
        public const int FI_POWERPOINT2007_MACRO = 2209;
        public const int FI_POWERPOINTTEMPLATE2007_MACRO = 2210;
        public const int FI_POWERPOINTSLIDESHOW2007 = 2211;
        public const int FI_POWERPOINTSLIDESHOW2007_MACRO = 2212;
        public const int FI_RPIX = 2213;
        public const int FI_OPENOFFICEIMPRESS3 = 2214;
        public const int FI_OPENOFFICEDRAW3 = 2215;
        public const int FI_PRESENTATIONS_X4 = 2216;
        public const int FI_ACCESSSNAPSHOT = 2217;
        public const int FI_STAROFFICEIMPRESS9 = 2218;
        public const int FI_ORACLEOPENOFFICEIMPRESS3 = 2220;
        public const int FI_STAROFFICEDRAW9 = 2219;
        public const int FI_ORACLEOPENOFFICEDRAW3 = 2221;
        public const int FI_POWERPOINT2010 = 2222;
        public const int FI_POWERPOINTTEMPLATE2010 = 2223;
        public const int FI_POWERPOINTTEMPLATE2010_MACRO = 2224;
        public const int FI_POWERPOINTSLIDESHOW2010 = 2225;
        public const int FI_POWERPOINT2010_MACRO = 2226;
        public const int FI_POWERPOINTSLIDESHOW2010_MACRO = 2227;
        public const int FI_ENCRYPTED_PPT2010 = 2228;
        public const int FI_AUTOCADDWG2010 = 2229;
        public const int FI_PRESENTATIONS_X5 = 2230;
        public const int FI_IWORK_KEYNOTE = 2231;
        public const int FI_IWORK_KEYNOTE_PREVIEW = 2232;
        public const int FI_SVG = 2233;
        public const int FI_AUTODESK_DWF_ARCHIVED = 2234;
        public const int FI_POWERPOINT2013 = 2235;
        public const int FI_POWERPOINTTEMPLATE2013 = 2236;
        public const int FI_POWERPOINTTEMPLATE2013_MACRO = 2237;
        public const int FI_POWERPOINTSLIDESHOW2013 = 2238;
        public const int FI_POWERPOINT2013_MACRO = 2239;
        public const int FI_POWERPOINTSLIDESHOW2013_MACRO = 2240;
        public const int FI_OFFICETHEME = 2241;
        public const int FI_ADOBEPHOTOSHOP_PSB = 2242;
        public const int FI_DICOM = 2243;

        /// <summary>
        /// These six values, 1649 to 1654, are declared after the 2200 range but numerically follow
        /// FI_ADOBEINDESIGN (1647), with 1648 unnamed.
        /// </summary>
        public const int FI_JPEG2000MJ2 = 1649;
        public const int FI_WPINFORMS1 = 1650;
        public const int FI_SNAPSHOTTEXT = 1651;
        public const int FI_SNAPSHOTBMP = 1652;
        public const int FI_ICF = 1653;
        public const int FI_ESCHER = 1654;

        public const int FI_RIFFWAVE = 1700;
        public const int FI_RIFFAVI = 1701;
        public const int FI_MIDI = 1702;
        public const int FI_DIRECTOR = 1703;
        public const int FI_FLASH6 = 1704;
        /// <summary>
        /// FI_FLASH equals FI_FLASH6 (1704): two names for one value. A switch over FI_ codes can
        /// list only one of them as a case label, and a lookup from 1704 to a name can return
        /// either.
        /// </summary>
        public const int FI_FLASH = 1704;
        public const int FI_QUICKTIME = 1705;
        public const int FI_MP3_ID31 = 1706;
        public const int FI_MP3_ID32 = 1707;
        public const int FI_ID31 = 1708;
        public const int FI_ID32 = 1709;
        public const int FI_MP3 = 1710;
        public const int FI_MPGAV1L1 = 1711;
        public const int FI_MPGAV1L2 = 1712;
        public const int FI_MPGAV2L1 = 1713;
        public const int FI_MPGAV2L2 = 1714;
        public const int FI_MPGAV2L3 = 1715;
        public const int FI_ASF = 1716;
        public const int FI_WMV = 1717;
        public const int FI_WMA = 1718;
        public const int FI_DVR_MS = 1719;
        public const int FI_REALMEDIA = 1720;
        public const int FI_MPEG1 = 1721;
        public const int FI_MPEG2 = 1722;
        public const int FI_ISOBASEMEDIAFILE = 1723;
        public const int FI_MPEG4 = 1724;
        public const int FI_MPEG7 = 1725;
        public const int FI_RIFF = 1726;
        public const int FI_FLASH9 = 1727;
        public const int FI_FLASH10 = 1728;
        /// <summary>
        /// This block runs from 1800 to 1823 without gaps. The three FI_DXL_ names declared with it
        /// take 2015 to 2017, inside the span of the FI_XML_ names declared further down.
        /// </summary>
        public const int FI_EXECUTABLE = 1800;
        public const int FI_COM = 1801;
        public const int FI_ZIP = 1802;
        public const int FI_ZIPEXE = 1803;
        public const int FI_ARC = 1804;
        public const int FI_BINDER = 1805;
        public const int FI_UNIXCOMP = 1806;
        public const int FI_TAR = 1807;
        public const int FI_ENVOY = 1808;
        public const int FI_QUICKFINDER = 1809;
        public const int FI_WINCLIPFILE = 1810;
        public const int FI_ENVOY7 = 1811;
        public const int FI_STUFFIT = 1812;
        public const int FI_LZH = 1813;
        public const int FI_LZH_SFX = 1814;
        public const int FI_GZIP = 1815;
        public const int FI_JAVACLASS = 1816;
        public const int FI_MBOX = 1817;
        public const int FI_NSF6 = 1818;
        public const int FI_ENCRYPTED_UNKNOWNMSFTOFFICEDOC = 1819;
        public const int FI_MSCAB = 1820;
        public const int FI_RAR = 1821;
        public const int FI_RAREXE = 1822;
        public const int FI_MICROSOFTINFOPATH = 1823;
        public const int FI_DXL_MAILARCHIVE = 2015;
        public const int FI_DXL_MAILMESSAGE = 2016;
        public const int FI_DXL_GENERIC = 2017;

        /// <summary>
        /// FI_ONENOTE2007 and FI_MSONENOTEPACKAGE are both 1824, one more name sharing a value. The
        /// names after them continue to 1829 but are declared out of order, with FI_WPL at 1825 and
        /// the two 7-Zip ids at 1826 and 1827 coming before the OneNote TOC (1828) and OneNote
        /// (1829) values.
        /// </summary>
        public const int FI_ONENOTE2007 = 1824;
        public const int FI_WPL = 1825;
        public const int FI_MSONENOTEPACKAGE = 1824;
        public const int FI_MSONENOTETOC = 1828;
        public const int FI_MSONENOTE = 1829;
        public const int FI_7Z = 1826; // 7-Zip Compressed File
        public const int FI_7ZEXE = 1827; // 7-Zip Self-Extracting Archive
        /// <summary>
        /// The four FI_WIN... ids are 2400 to 2403, and the font ids just below continue the same
        /// run from 2404 to 2406.
        /// </summary>
        public const int FI_WIN_EXPLORERCMD = 2400;
        public const int FI_WIN_SHORTCUT = 2401;
        public const int FI_WINDOWSHELP = 2402;
        public const int FI_WIN_COMPILEDHELP = 2403;

        public const int FI_TRUETYPEFONT = 2404;
        public const int FI_TRUETYPECOLLECTION = 2405;
        public const int FI_TRUETYPEFONT_MAC = 2406;

        /// <summary>
        /// FI_NONE is 1998 and FI_UNKNOWN 1999, not 0. An unset int therefore equals no FI_ value,
        /// including these two, and it has to be handled separately.
        /// </summary>
        public const int FI_NONE = 1998;
        public const int FI_UNKNOWN = 1999;

        /// <summary>
        /// The FI_XML_ names span 2004 to 2031 with gaps, and the three FI_DXL_ ids (2015 to 2017)
        /// fall inside that span. A range test over 2004 to 2031 therefore picks up those as well.
        /// </summary>
        public const int FI_XML_FLEXIONDOC4 = 2004;
        public const int FI_XML_FLEXIONDOC5 = 2005;
        public const int FI_XML_FLEXIONDOC5_1 = 2006;
        public const int FI_XML_DXL = 2007;
        public const int FI_XML_FLEXIONDOC5_2 = 2008;
        public const int FI_XML_ADOBEINX = 2010;
        public const int FI_XML_VISIO = 2012;
        public const int FI_XML_FLEXIONDOC5_3 = 2030;
        public const int FI_XML_OPENDOCUMENT_1_0 = 2031;

        /// <summary>
        /// The plain text encodings run from 4000 to 4025, and 4019 and 4020 have no name;
        /// FI_HEBREW_WINDOWS is 4018 and FI_ARABIC_WINDOWS is 4021.
        /// </summary>
        public const int FI_ASCII = 4000;
        public const int FI_HEX = 4001;
        public const int FI_ANSI = 4002;
        public const int FI_UNICODE = 4003;
        public const int FI_ASCII8 = 4004;
        public const int FI_ANSI8 = 4005;
        public const int FI_DONTVIEW = 4006;
        public const int FI_MAC = 4007;
        public const int FI_MAC8 = 4008;
        public const int FI_SHIFTJIS = 4009;
        public const int FI_CHINESEGB = 4010;
        public const int FI_HANGEUL = 4011;
        public const int FI_CHINESEBIG5 = 4012;
        public const int FI_LATIN2 = 4013;
        public const int FI_JAPANESE_EUC = 4014;
        public const int FI_HEBREW_OLDCODE = 4015;
        public const int FI_HEBREW_PC8 = 4016;
        public const int FI_HEBREW_E0 = 4017;
        public const int FI_HEBREW_WINDOWS = 4018;
        public const int FI_ARABIC_WINDOWS = 4021;
        public const int FI_7BITTEXT = 4022;
        public const int FI_JAPANESE_JIS = 4023;
        public const int FI_CENTRALEU_1250 = 4024;
        public const int FI_UTF8 = 4025;

        /// <summary>
        /// The twelve FI_EBCDIC_ ids are 4026 to 4037, and the twelve FI_HTML_EBCDIC_ ids repeat
        /// the same code pages in the same order at 4038 to 4049. So FI_HTML_EBCDIC_n = FI_EBCDIC_n
        /// + 12; for example, FI_EBCDIC_500 (4034) pairs with FI_HTML_EBCDIC_500 (4046).
        /// </summary>
        public const int FI_EBCDIC_37 = 4026;
        public const int FI_EBCDIC_273 = 4027;
        public const int FI_EBCDIC_277 = 4028;
        public const int FI_EBCDIC_278 = 4029;
        public const int FI_EBCDIC_280 = 4030;
        public const int FI_EBCDIC_284 = 4031;
        public const int FI_EBCDIC_285 = 4032;
        public const int FI_EBCDIC_297 = 4033;
        public const int FI_EBCDIC_500 = 4034;
        public const int FI_EBCDIC_870 = 4035;
        public const int FI_EBCDIC_871 = 4036;
        public const int FI_EBCDIC_1026 = 4037;
        public const int FI_HTML_EBCDIC_37 = 4038;
        public const int FI_HTML_EBCDIC_273 = 4039;
        public const int FI_HTML_EBCDIC_277 = 4040;
        public const int FI_HTML_EBCDIC_278 = 4041;
        public const int FI_HTML_EBCDIC_280 = 4042;
        public const int FI_HTML_EBCDIC_284 = 4043;
        public const int FI_HTML_EBCDIC_285 = 4044;
        public const int FI_HTML_EBCDIC_297 = 4045;
        public const int FI_HTML_EBCDIC_500 = 4046;
        public const int FI_HTML_EBCDIC_870 = 4047;
        public const int FI_HTML_EBCDIC_871 = 4048;
        public const int FI_HTML_EBCDIC_1026 = 4049;

        /// <summary>
        /// These ids come in TEXT and PART pairs, with the TEXT value even and the PART value one
        /// higher; FI_YENCODEDTEXT is 4054 and FI_YENCODEDPART is 4055. Within 4050 to 4057, id
        /// &amp; ~1 turns either member of a pair into its TEXT id.
        /// </summary>
        public const int FI_UUENCODEDTEXT = 4050;
        public const int FI_UUENCODEDPART = 4051;
        public const int FI_XXENCODEDTEXT = 4052;
        public const int FI_XXENCODEDPART = 4053;
        public const int FI_YENCODEDTEXT = 4054;
        public const int FI_YENCODEDPART = 4055;
        public const int FI_BINHEXENCODEDTEXT = 4056;
        public const int FI_BINHEXENCODEDPART = 4057;

        /// <summary>
        /// This block covers 4058 to 4132, and 4081 and 4099 have no name. The HTML_ variants are
        /// not at a fixed distance from their plain names: FI_ARABIC_ASMO708 (4058) pairs with
        /// FI_HTML_ARABIC_ASMO708 (4094), a step of 36, but FI_GREEK_ISO (4075) pairs with
        /// FI_HTML_GREEK_ISO (4113), a step of 38. FI_HTML_ARABIC_WINDOWS pairs with
        /// FI_ARABIC_WINDOWS in the earlier block (4021), so the two must be matched by name.
        /// </summary>
        public const int FI_ARABIC_ASMO708 = 4058;
        public const int FI_ARABIC_DOS = 4059;
        public const int FI_ARABIC_ISO = 4060;
        public const int FI_ARABIC_MAC = 4061;
        public const int FI_BALTIC_ISO = 4062;
        public const int FI_BALTIC_WINDOWS = 4063;
        public const int FI_CENTRALEUROPEAN_DOS = 4064;
        public const int FI_CENTRALEUROPEAN_ISO = 4065;
        public const int FI_CENTRALEUROPEAN_MAC = 4066;
        public const int FI_CENTRALEUROPEAN_WINDOWS = 4067;
        public const int FI_CHINESESIMPLIFIED_WINDOWS = 4068;
        public const int FI_CHINESETRADITIONAL_WINDOWS = 4069;
        public const int FI_CYRILLIC_DOS = 4070;
        public const int FI_CYRILLIC_ISO = 4071;
        public const int FI_CYRILLIC_KOI8R = 4072;
        public const int FI_CYRILLIC_MAC = 4073;
        public const int FI_CYRILLIC_WINDOWS = 4074;
        public const int FI_GREEK_ISO = 4075;
        public const int FI_GREEK_MAC = 4076;
        public const int FI_GREEK_WINDOWS = 4077;
        public const int FI_HEBREW_DOS = 4078;
        public const int FI_HEBREW_ISO_VISUAL = 4079;
        public const int FI_JAPANESE_MAC = 4080;
        public const int FI_KOREAN_JOHAB = 4082;
        public const int FI_KOREAN_WINDOWS = 4083;
        public const int FI_RUSSIAN_DOS = 4084;
        public const int FI_THAI_WINDOWS = 4085;
        public const int FI_TURKISH_DOS = 4086;
        public const int FI_TURKISH_ISO = 4087;
        public const int FI_TURKISH_MAC = 4088;
        public const int FI_TURKISH_WINDOWS = 4089;
        public const int FI_VIETNAMESE_WINDOWS = 4090;
        public const int FI_WESTERNEUROPEAN_ISO = 4091;
        public const int FI_WESTERNEUROPEAN_MAC = 4092;
        public const int FI_WESTERNEUROPEAN_WINDOWS = 4093;
        public const int FI_HTML_ARABIC_ASMO708 = 4094;
        public const int FI_HTML_ARABIC_DOS = 4095;
        public const int FI_HTML_ARABIC_ISO = 4096;
        public const int FI_HTML_ARABIC_MAC = 4097;
        public const int FI_HTML_ARABIC_WINDOWS = 4098;
        public const int FI_HTML_BALTIC_WINDOWS = 4100;
        public const int FI_HTML_CENTRALEUROPEAN_DOS = 4101;
        public const int FI_HTML_CENTRALEUROPEAN_ISO = 4102;
        public const int FI_HTML_CENTRALEUROPEAN_MAC = 4103;
        public const int FI_HTML_CENTRALEUROPEAN_WINDOWS = 4104;
        public const int FI_HTML_CHINESESIMPLIFIED_EUC = 4105;
        public const int FI_HTML_CHINESESIMPLIFIED_WINDOWS = 4106;
        public const int FI_HTML_CHINESETRADITIONAL_WINDOWS = 4107;
        public const int FI_HTML_CYRILLIC_DOS = 4108;
        public const int FI_HTML_CYRILLIC_ISO = 4109;
        public const int FI_HTML_CYRILLIC_KOI8R = 4110;
        public const int FI_HTML_CYRILLIC_MAC = 4111;
        public const int FI_HTML_CYRILLIC_WINDOWS = 4112;
        public const int FI_HTML_GREEK_ISO = 4113;
        public const int FI_HTML_GREEK_MAC = 4114;
        public const int FI_HTML_GREEK_WINDOWS = 4115;
        public const int FI_HTML_HEBREW_DOS = 4116;
        public const int FI_HTML_HEBREW_ISO_VISUAL = 4117;
        public const int FI_HTML_HEBREW_WINDOWS = 4118;
        public const int FI_HTML_JAPANESE_MAC = 4119;
        public const int FI_HTML_JAPANESE_SHIFTJIS = 4120;
        public const int FI_HTML_KOREAN_JOHAB = 4121;
        public const int FI_HTML_KOREAN_WINDOWS = 4122;
        public const int FI_HTML_RUSSIAN_DOS = 4123;
        public const int FI_HTML_THAI_WINDOWS = 4124;
        public const int FI_HTML_TURKISH_DOS = 4125;
        public const int FI_HTML_TURKISH_ISO = 4126;
        public const int FI_HTML_TURKISH_MAC = 4127;
        public const int FI_HTML_TURKISH_WINDOWS = 4128;
        public const int FI_HTML_VIETNAMESE_WINDOWS = 4129;
        public const int FI_HTML_WESTERNEUROPEAN_ISO = 4130;
        public const int FI_HTML_WESTERNEUROPEAN_MAC = 4131;
        public const int FI_HTML_WESTERNEUROPEAN_WINDOWS = 4132;

        /// <summary>
        /// The last block fills 5000 to 5015 without a gap, well above every other FI_ value, so a
        /// single test id &gt;= 5000 selects only these sixteen names.
        /// </summary>
        public const int FI_BINARYMETAFILE = 5000;
        public const int FI_WPFWPG = 5001;
        public const int FI_AMISNAPSHOT = 5002;
        public const int FI_WORDSNAPSHOT = 5003;
        public const int FI_BINARYMACPICT = 5004;
        public const int FI_BINARYMETABMP = 5005;
        public const int FI_BINARYMETAPICT = 5006;
        public const int FI_WPFWORKSEMBED = 5007;
        public const int FI_WPG2EMBED = 5008;
        public const int FI_WINDOWSDIB = 5009;
        public const int FI_WPG1EMBED = 5010;
        public const int FI_GDSFEMBED = 5011;
        public const int FI_WINBMPCOREINFO = 5012;
        public const int FI_IAFBWEMBED = 5013;
        public const int FI_IAFCOLOREMBED = 5014;
        public const int FI_PICTEMBED = 5015;
    }
}
