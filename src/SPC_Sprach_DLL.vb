' Holds the application's interface and message texts in one string array and returns them by
' numeric identifier. A COM client or .NET caller first calls IniDLL, which fills the array with
' fixed English texts, and then asks LoadText for each identifier it needs. The array belongs to
' the instance, so each instance needs its own IniDLL call before lookups return text. Identifiers
' are grouped in blocks of one hundred per screen or topic, with gaps between sub-groups. Any
' in-range identifier that is never assigned reads back as Nothing.
Imports System

''' <summary>
''' ComClass exposes the class to COM, using the three GUIDs below as its class, interface and
''' events identifiers. Public methods such as IniDLL and LoadText become members of the generated
''' COM interface. If any GUID is changed, COM clients that bind by the old value can no longer
''' create or call the class.
''' </summary>
<ComClass(SPC_Sprach_DLL.ClassId, SPC_Sprach_DLL.InterfaceId, SPC_Sprach_DLL.EventsId)> _
Public Class SPC_Sprach_DLL

#Region "COM GUIDs"
    ''' <summary>
    ''' These are kept as constants so the attribute above can refer to them at compile time. Each
    ''' must stay unique and unchanged once clients depend on it.
    ''' </summary>
    Public Const ClassId As String = "6d730df6-b998-4054-ab14-6cd403ec1713"
    Public Const InterfaceId As String = "7fe068a0-29ba-4d18-b27d-516ee3cf0ffe"
    Public Const EventsId As String = "54f21d7a-0224-40bd-bdec-addf6b5823f7"
#End Region

    ''' <summary>
    ''' The upper bound of 3300 gives 3301 slots, indexed 0 to 3300. IniDLL fills nothing below 100
    ''' and nothing above 3201, and every unfilled slot holds Nothing. A new text must use an index
    ''' no greater than 3300 unless this bound is raised; otherwise its assignment throws when
    ''' IniDLL runs.
    ''' </summary>
    Public Texte(3300) As String
    ''' <summary>
    ''' Must run on an instance before LoadText is used on it. It only assigns constant strings, so
    ''' a second call writes the same values again. Most blocks put the title at the hundred,
    ''' buttons just after it and labels or messages from the tens upward. For example, 300 is a
    ''' title, 301 to 305 are buttons and 310 to 317 are prompts.
    ''' </summary>
    Sub IniDLL()

        ' Indices 100 to 160 hold main-window menu captions, language names and general messages
        ' used across screens.
        Texte(100) = "Language"
        Texte(101) = "German"
        Texte(102) = "English"
        Texte(103) = "French"
        Texte(104) = "Spanish"
        Texte(105) = "Italian"

        Texte(106) = "General "
        Texte(107) = "Customer data"

        Texte(108) = "Descriptor management"
        Texte(109) = "Change administrator password"
        Texte(110) = "Change operator password"

        Texte(111) = "Inspection plan"
        Texte(112) = "New inspection plan"
        Texte(113) = "Edit inspection plan"
        Texte(114) = "Show inspection plan"
        Texte(115) = "Modify inspection plan"
        Texte(116) = "General inspection plan data"
        Texte(117) = "General qs-Stat statistic data"
        Texte(118) = "Formular data"
        Texte(119) = "Characteristic parameters"
        Texte(120) = "Delete statistic data"

        Texte(121) = "Inspection plan management"
        Texte(122) = "Manage inspection plan"
        Texte(123) = "Export inspection plan"
        Texte(124) = "Import inspection plan"

        Texte(125) = "Measure"
        Texte(126) = "Evaluate"
        Texte(127) = "Single values"
        Texte(128) = "Control chart"
        Texte(129) = "Histogram"
        Texte(130) = "Total statistic"

        Texte(131) = "Help"
        Texte(132) = "Manual"
        Texte(133) = "contact"
        Texte(134) = "Version"

        ' Indices 136 to 150 are never assigned, so a lookup there returns Nothing.
        Texte(135) = "Loading data ..."

        Texte(151) = "Enter new name"
        Texte(152) = "The selected name is not valid"

        Texte(153) = "Should the actual statistics be really deleted?"
        Texte(154) = "No data still exist."

        Texte(155) = "Of the Descriptor deposited for this inspection plan was not found."
        Texte(156) = "Select a valid descriptor or renew the descriptor files"

        Texte(157) = "The selected operation is exited"

        Texte(158) = "Licence period has run"
        Texte(159) = "Licence key error"

        ' The Danish language name is at 160, apart from the other language names at 101 to 105.
        ' Anything that lists the languages must read 160 as well as that range.
        Texte(160) = "Danish"

        'Dialog measuring means
        Texte(201) = "Confirmation"
        ' Texts 201 to 203 make up one confirmation dialog: 201 is its heading and 202 and 203 are
        ' its two message lines.
        Texte(202) = "The measuring means must be checked."
        Texte(203) = "After realisation please confirm."

        'Dialog inspection plan management
        Texte(300) = "Manage Inspection plan"
        Texte(301) = "Select inspection plan"
        Texte(302) = "Copy inspection plan"
        Texte(303) = "Delete inspection plan"
        Texte(304) = "Actual inspection plan"
        Texte(305) = "Cancel"


        ' Messages for this dialog start at 310, leaving 306 to 309 unassigned.
        Texte(310) = "Should the inspection plan be put actively?"
        Texte(311) = "Should the inspection plan be deleted?"
        Texte(312) = "No inspection plan was selected!"
        Texte(313) = "The active inspection plan cannot be deleted!"
        ' 314 repeats the text of 312, and 317 repeats 152 with an exclamation mark added.
        ' Separate identifiers can carry the same wording, and editing one leaves the others
        ' unchanged.
        Texte(314) = "No inspection plan was selected!"
        Texte(315) = "Enter new inspection plan."
        Texte(316) = "Copy inspection plan "
        Texte(317) = "The selected name is not valid!"

        'Dialog import inspection plan
        Texte(400) = "Import inspection plan"
        Texte(401) = "select projectfolder"
        Texte(402) = "Import"
        Texte(403) = "Cancel"

        ' Import messages 410 to 415 match export messages 513 to 518 except for the words import
        ' and export. A wording change in one block does not carry over to the other.
        Texte(410) = "The inspection plan already exist."
        Texte(411) = "Should the inspection plan be overwrote?"
        Texte(412) = "The import of the inspection plan was exited."
        Texte(413) = "Should the single values and the statistics data be copied for the inspection plan?"
        Texte(414) = "The import of the single values and statistics files was exited."
        Texte(415) = "The import of the inspection plan was carried out."


        'Dialog export inspection plan
        Texte(500) = "Export inspection plan"
        Texte(501) = "Export"
        Texte(502) = "Cancel"

        ' Export has two extra directory prompts, 510 and 511, which push its other messages three
        ' places further into the block. Import 410 therefore corresponds to export 513, and
        ' import 415 to export 518.
        Texte(510) = "The directory has not been selected or it does not exist."
        Texte(511) = "Should the directory be laid out anew?"
        Texte(512) = "The export of the inspection plan was exited."
        Texte(513) = "The inspection plan already exist."
        Texte(514) = "Should the inspection plan be overwrote?"
        Texte(515) = "The export of the inspection plan was exited."
        Texte(516) = "Should the single values and the statistics data be copied for the inspection plan?"
        Texte(517) = "The export of the single values and statistics files was exited."
        Texte(518) = "The export of the inspection plan was carried out."
        ' 519 has no counterpart in the import block.
        Texte(519) = "Inspection plan select from the list."

        'Select descriptor dialog
        Texte(600) = "Select descriptor"
        Texte(601) = "Adopt"
        Texte(602) = "Cancel"

        ' The descriptor list's column headings start at 610 and sit apart from the buttons at 601
        ' and 602.
        Texte(610) = "Descriptor name"
        Texte(611) = "label"
        Texte(612) = "Article number"

        'Dialog defining and handling of the descriptor
        Texte(700) = "Descriptor management"
        Texte(701) = "Select descriptor"
        Texte(702) = "Create new descriptor"
        Texte(703) = "Send"
        Texte(704) = "Adopt"
        Texte(705) = "Cancel"

        Texte(710) = "Label"
        Texte(711) = "Actual descriptor"
        Texte(712) = "Article number"
        Texte(713) = "COM"
        Texte(714) = "Baud"
        Texte(715) = "Data bit"
        Texte(716) = "Stop bit"
        Texte(717) = "Parity"

        Texte(720) = "Number of channels"
        Texte(721) = "Decimal places"
        Texte(722) = "Measured value position in the string"
        Texte(723) = "Starting position"
        Texte(724) = "End position"
        Texte(725) = "Factor"
        Texte(726) = "1. end mark"
        Texte(727) = "2. end mark"
        Texte(728) = "All channels disable"
        Texte(729) = "End mark"
        Texte(730) = "COM"
        Texte(731) = "General"
        Texte(732) = "Measured value request"
        Texte(733) = "Identification"
        Texte(734) = "Enable"
        Texte(735) = "Disable"
        Texte(736) = "Send string"
        Texte(737) = "Receive string completely"
        Texte(738) = "Data request by DTR"
        Texte(739) = "Result"
        Texte(740) = "Channel"

        Texte(745) = "Function  test"

        ' The handshake options at 751 to 754 are consecutive, so they can be read as 751 plus a
        ' zero-based position. For example, position 2 gives 753, XOn / XOff.
        Texte(750) = "Handshake"
        Texte(751) = "No Handshake"
        Texte(752) = "RTS / CTS"
        Texte(753) = "XOn / XOff"
        Texte(754) = "RTS / CTS und XOn / XOff"

        Texte(755) = "Control line"
        Texte(756) = "RTS enable"
        Texte(757) = "User RTS enable"
        Texte(758) = "DTR enable"

        Texte(759) = "Enter new descriptor name"

        'Dialog measuring
        Texte(800) = "Measuring"
        ' Texts 800 to 812 are the measuring window's commands. 801 names the F3 key inside the
        ' text itself.
        Texte(801) = "F3 start"
        Texte(802) = "N - 1"
        Texte(803) = "Delete current sample"

        Texte(804) = "Start new sample"
        Texte(805) = "Display single values"
        Texte(806) = "Display control chart"
        Texte(807) = "Display histogram"

        Texte(808) = "Display part statistic"
        Texte(809) = "Display column"
        Texte(810) = "Display part picture"
        Texte(811) = "Display all"

        Texte(812) = "Cancel"

        ' 820 and 821 are the short result words for a passed and a failed measurement.
        Texte(820) = "ok"
        Texte(821) = "nok"
        ' 822, 823 and 824 end in spaces so they keep word gaps when joined with other text. 825,
        ' 827 and 828 hold nothing but spaces. Trimming any of this padding changes the spacing of
        ' text built from these entries.
        Texte(822) = "Should the current sample be continued under the actual "
        Texte(823) = "order:  "
        Texte(824) = "and with the inspector: "
        Texte(825) = "  "
        Texte(826) = "Should the current sample be really deleted?"
        Texte(827) = " "
        Texte(828) = " "

        Texte(829) = "All measured data are generated by the system!"
        Texte(830) = "A real measuring value admission does not take place!"

        Texte(831) = "Order"
        Texte(832) = "Inspector"

        ' 833 to 836 are the save prompts for complete, incomplete and failed measurements. 835
        ' repeats the wording of 826.
        Texte(833) = "The measurement is complete. Should be saved the measured data for the statistics?"
        Texte(834) = "The measurement is not complete. Should be saved the measured data?"
        Texte(835) = "Should the current sample be really deleted?"
        Texte(836) = "The measurement is not ok! Should be saved the measured data, nevertheless, for the statistics?"


        Texte(840) = "Part"
        ' 840 to 848 are table column headings. Short entries such as 841, 844 and 845 are kept
        ' exactly as given.
        Texte(841) = "C"
        Texte(842) = "Designation"
        Texte(843) = "Nominal"
        Texte(844) = "Pa"
        Texte(845) = "Ma"
        Texte(846) = "Actual"
        Texte(847) = "Unit"
        Texte(848) = "Status"


        'Features parameterdialog
        Texte(900) = "Charactaristic data"
        ' The characteristic parameter dialog spans 900 to 957. Its buttons are at 901 to 904,
        ' limit and unit labels at 911 to 918, display options at 919 to 934 and statistics
        ' settings at 935 to 948.
        Texte(901) = "Adopt from default"
        Texte(902) = "Save as default"
        Texte(903) = "Adopt"
        Texte(904) = "Cancel"

        Texte(910) = "Character"
        Texte(911) = "General charactaristics data"
        Texte(912) = "Designation"
        Texte(913) = "Nominal"
        Texte(914) = "Tolerance upper"
        Texte(915) = "Tolerance lower"
        Texte(916) = "Warning limit upper"
        Texte(917) = "Warning limit lower"
        Texte(918) = "Unit"

        Texte(919) = "Tol. position"
        Texte(920) = "Tol. valuation"
        Texte(921) = "Analyse warning limits"
        Texte(922) = "Part picture"

        Texte(923) = "yes"
        Texte(924) = "no"
        Texte(925) = "Part ok"
        Texte(926) = "Part nok"

        Texte(927) = "Text tooltip"

        Texte(928) = "Attributiv character"
        Texte(929) = "Column"
        Texte(930) = "Origin"
        Texte(931) = "Top"
        Texte(932) = "Middle"
        Texte(933) = "Bottom"

        Texte(934) = "Select channel"

        Texte(935) = "Statistic"
        Texte(936) = "Statistic enable"
        Texte(937) = "Statistic disable"
        Texte(938) = "Statistic data"
        Texte(939) = "Calculate Control limits"
        Texte(940) = "UCL"
        Texte(941) = "LCL"
        Texte(942) = "UCS S/R"
        Texte(943) = "Histogram classes"
        Texte(944) = "Sample size"
        Texte(945) = "Control chart type"
        Texte(946) = "Xbar/S"
        Texte(947) = "Xbar/R"
        Texte(948) = "Moving average"

        ' 950 ends in two spaces and 951 has none, so the two differ in length when shown side by
        ' side or compared.
        Texte(950) = "Bidirectional  "
        Texte(951) = "Monodirectional"

        ' 952 to 955 list all four pairings of the two short codes for the plus and minus sides.
        Texte(952) = "+Rej/-Rej"
        Texte(953) = "+Rew/-Rej"
        Texte(954) = "+Rej/-Rew"
        Texte(955) = "+Rew/-Rew"

        Texte(956) = "Channel"
        Texte(957) = "Keyboard"

        'Dialog customer data
        Texte(1000) = "Customer data"
        ' 1000 to 1007 belong to the customer data dialog. 1100 stands alone as the heading for
        ' contact and updates.
        Texte(1001) = "Address"
        Texte(1002) = "Test desk"
        Texte(1003) = "Customer name"
        Texte(1004) = "Town"
        Texte(1005) = "Factory"
        Texte(1006) = "Cancel"
        Texte(1007) = "Adopt"

        Texte(1100) = "Contact and updates"

        'Dialog formular data
        Texte(1200) = "Formular data"
        Texte(1201) = "Cancel"
        Texte(1202) = "Adopt"

        'Dialog Inspection name / inspector name
        Texte(1300) = "Order / Inspector name"
        Texte(1301) = "Order"
        Texte(1302) = "Inspector name"
        Texte(1303) = "Adopt"
        Texte(1304) = "Cancel"

        'Dialog print document
        Texte(1400) = "Print document"
        ' The print dialog texts run from 1400 to 1407. The two orientation choices, 1406 and
        ' 1407, come right after the page format label at 1405.
        Texte(1401) = "Select printer"
        Texte(1402) = "ok"
        Texte(1403) = "Abort"
        Texte(1404) = "Print in file"
        Texte(1405) = "Page format"
        Texte(1406) = "Portrait"
        Texte(1407) = "Landscape"

        'Dialog password
        Texte(1500) = "Administrator password"
        ' 1500 and 1501 are the prompts for the two password levels. They pair with the menu
        ' entries 109 and 110 and the change dialog titles 1600 and 1601.
        Texte(1501) = "Operator password"

        'Dialog change password
        Texte(1600) = "Change administrator password"
        Texte(1601) = "Change operator password"
        Texte(1602) = "Old password"
        Texte(1603) = "New password"
        Texte(1604) = "Repeat password"
        Texte(1605) = "Cancel"
        Texte(1606) = "Adopt"

        'Dialog control chart
        Texte(1700) = "Control chart"
        ' The control chart block puts its chart labels at 1710 to 1732. Some identifiers share
        ' wording, such as 1719 and 1725, so each label can be changed on its own.
        Texte(1701) = "Selection criteria"
        Texte(1702) = "Cancel"

        Texte(1710) = "Control chart data"
        Texte(1711) = "Pa"
        Texte(1712) = "Ma"
        Texte(1713) = "UCL"
        Texte(1714) = "LCL"
        Texte(1715) = "(UCL)"
        Texte(1716) = "(LCL)"
        Texte(1717) = "Xq"
        Texte(1718) = "Xqq"
        Texte(1719) = "sq"
        Texte(1720) = "cp"
        Texte(1721) = "cpk"
        Texte(1722) = "CLs"
        Texte(1723) = "(CLs)"
        Texte(1724) = "Character"

        Texte(1725) = "sq"
        Texte(1726) = "rq"
        Texte(1727) = "s"
        Texte(1728) = "r"

        Texte(1729) = "CL"
        Texte(1730) = "Character No."
        Texte(1731) = "CL S/R"
        Texte(1732) = "(CL S/R)"

        'Dialog histogram
        Texte(1800) = "Histogram"
        Texte(1801) = "Selection criteria"
        Texte(1802) = "Cancel"
        ' Histogram labels start at 1810. The character headings at 1830 and 1840 are separate
        ' from the statistic values at 1817 to 1834.
        Texte(1810) = "Histogram data"
        Texte(1811) = "from"
        Texte(1812) = "to"
        Texte(1813) = "Total"
        Texte(1814) = "Accept"
        Texte(1815) = "Reject"
        Texte(1816) = "Rework"
        Texte(1817) = "Pa"
        Texte(1818) = "-3s"
        Texte(1819) = "Nominal"
        Texte(1820) = "Average"
        Texte(1821) = "+3s"
        Texte(1822) = "Ma"
        Texte(1823) = "Maxvalue"
        Texte(1824) = "Minvalue"
        Texte(1825) = "cm"
        Texte(1826) = "cmk"
        Texte(1827) = "s"
        Texte(1830) = "Character"
        Texte(1831) = "Pa"
        Texte(1832) = "Ma"
        Texte(1833) = "Histogram"
        Texte(1834) = "r"

        Texte(1840) = "Character No."

        'Dialog total statistic
        Texte(1900) = "Total statistic"
        Texte(1901) = "Selection criteria"
        Texte(1902) = "Cancel"
        ' The total statistic block puts table headings at 1910 to 1921, distribution titles at
        ' 1930 to 1932 and part-level labels at 1940 to 1942.
        Texte(1910) = "Total statistic"
        Texte(1911) = "C"
        Texte(1912) = "Designation"
        Texte(1913) = "Total"
        Texte(1914) = "%"
        Texte(1915) = "Accept"
        Texte(1916) = "Reject"
        Texte(1917) = "Rework"
        Texte(1918) = "cp"
        Texte(1919) = "cpk"
        Texte(1920) = "cm"
        Texte(1921) = "cmk"
        Texte(1930) = "Accept-distribution"
        Texte(1931) = "Reject-distribution"
        Texte(1932) = "Rework-distribution"
        Texte(1940) = "Part statistic"
        Texte(1941) = "nok"
        Texte(1942) = "Character statistic C"


        'Dialog selection criteria
        Texte(2000) = "Selection criteria"
        ' The selection criteria dialog has a title and one button only; its field labels start at
        ' 2010.
        Texte(2001) = "Adopt"
        Texte(2010) = "Inspector name"
        Texte(2011) = "Order"
        Texte(2012) = "Period from"
        Texte(2013) = "Period to"

        'Dialog single values
        Texte(2100) = "Single values"
        Texte(2101) = "Selection criteria"
        Texte(2102) = "Cancel"

        Texte(2110) = "Character"
        Texte(2111) = "Pa"
        Texte(2112) = "Ma"
        Texte(2113) = "Single values"
        Texte(2114) = "Nominal"
        Texte(2115) = "Total"

        Texte(2120) = "Character data"
        Texte(2121) = "Date"
        Texte(2122) = "Time"
        Texte(2123) = "Actual"
        Texte(2124) = "Status"
        Texte(2125) = "Order"
        Texte(2126) = "Inspector"

        Texte(2130) = "Character No."

        'Methodes
        Texte(2200) = "Attributive character"
        Texte(2201) = "Adopt"
        Texte(2202) = "Selection"

        'Dialog general statistic data qs-stat
        Texte(2300) = "General statistic data Qs-Stat"
        Texte(2301) = "Adopt"
        Texte(2302) = "Cancel"

        ' Field labels for the general statistic data dialog run from 2310 to 2324, one per field
        ' in display order.
        Texte(2310) = "Part number"
        Texte(2311) = "Part description"
        Texte(2312) = "Part abbreviation"
        Texte(2313) = "Drawing number text"
        Texte(2314) = "Drawing index"
        Texte(2315) = "Customer Description"
        Texte(2316) = "Machine Number"
        Texte(2317) = "Machine Description"
        Texte(2318) = "Machine Location"
        Texte(2319) = "Operation"
        Texte(2320) = "Device"
        Texte(2321) = "Test Facility Description"
        Texte(2322) = "Reason for Test"
        Texte(2323) = "Contract"
        Texte(2324) = "Inspector name"

        'Dialog general statistic data inspection plan
        Texte(2400) = "General Inspection plan data"
        Texte(2401) = "Adopt"
        Texte(2402) = "Cancel"

        ' The inspection plan data dialog is split into sub-groups at 2410, 2430, 2440, 2450 and
        ' 2460. Each sub-group starts with its own heading.
        Texte(2410) = "Project data"
        Texte(2411) = "Shortcut max. 14 characters"
        Texte(2412) = "Sample size"
        Texte(2413) = "Number of characters"
        Texte(2414) = "Change character"
        Texte(2415) = " Don 't change character"
        Texte(2416) = "Multi-gauging unit"
        Texte(2417) = "Decimal places"
        Texte(2418) = "Default Control limits"
        Texte(2419) = "% of the selected tolerance"
        Texte(2420) = "Path part picture"
        Texte(2421) = "Speed selecting"

        Texte(2430) = "Measurement  data Display"
        Texte(2431) = "Single values"
        Texte(2432) = "Column"
        Texte(2433) = "Part Picture"
        Texte(2434) = "Histogram"
        Texte(2435) = "Control chart"
        Texte(2436) = "Total statistic"
        Texte(2437) = "Display all"

        Texte(2440) = "Database"
        ' 2441 to 2445 are the storage format choices, listed consecutively after the heading at
        ' 2440.
        Texte(2441) = "no Database"
        Texte(2442) = "ASCII (*.txt)"
        Texte(2443) = "Excell (*.csv)"
        Texte(2444) = "Qs-Stat (*.dfd, *.dfx)"
        Texte(2445) = "Qs-Stat (*.dfq)"
        Texte(2446) = "Path Database"

        Texte(2450) = "Measurement check"
        Texte(2451) = "Measurement check after starting"
        Texte(2452) = "Measurement check by intervall"
        Texte(2453) = "Measurement check by quantity"
        Texte(2454) = "Measurement check by time [min.]"

        Texte(2460) = "Descriptor selection"
        Texte(2461) = "Name"
        Texte(2462) = "COM"

        'Methods
        Texte(2500) = "Print only graphics"
        Texte(2501) = "Print only table"
        Texte(2502) = "Print graphics and table"

        'Dialog info
        Texte(2600) = "Short description:"
        ' The info dialog's description lines run from 2601 to 2604 and follow the heading at
        ' 2600.
        Texte(2601) = "SPC Software full version"
        Texte(2602) = "SPC Lite version to the data acquisition and representation of the measuring data"
        Texte(2603) = "Easy statistics with Histogram, Control chart and total statistic display"
        Texte(2604) = "With interfaces to other SPC software"

        'Parameter
        Texte(3000) = "Project"
        ' Parameter labels fill 3000 to 3005 and 3010 to 3014, leaving 3006 to 3009 unassigned.
        Texte(3001) = "Date"
        Texte(3002) = "Time"
        Texte(3003) = "C"
        Texte(3004) = "Order"
        Texte(3005) = "Inspector"
        Texte(3010) = "Pa"
        Texte(3011) = "Mt"
        Texte(3012) = "Ma"
        Texte(3013) = "UWL"
        Texte(3014) = "LWL"

        'Messages
        Texte(3100) = "The given interface is not known."
        ' Interface messages are at 3100 and 3101. The two access state texts are at 3200 and
        ' 3201, the highest index filled.
        Texte(3101) = "Select a valid COM"
        Texte(3200) = "Open access"
        Texte(3201) = "Access denied"

    End Sub

    ''' <summary>
    ''' Returns the text at ResID by a direct array lookup with no fallback. An in-range index that
    ''' was never assigned, or any index before IniDLL has run, returns Nothing. An index below 0 or
    ''' above 3300 throws. For example, after IniDLL, LoadText(305) returns "Cancel" and
    ''' LoadText(306) returns Nothing.
    ''' </summary>
    Public Function LoadText(ByVal ResID As Long) As String

        LoadText = Texte(ResID)

    End Function

End Class
