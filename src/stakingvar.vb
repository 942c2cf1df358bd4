''' <summary>
''' Holds a large set of settings as public fields, with no methods, properties, constructor or
''' validation, so any code holding an instance reads and writes each value directly. Because it is
''' a class, instances are passed by reference, and every holder of one instance sees the others'
''' writes at once. Nothing keeps related fields in step or inside a range when they are assigned.
''' On New each field starts at its type's default: 0 for numbers, False for Boolean, and Nothing
''' for String and for the unsized arrays. xyzlink is the only field with an initializer, and it
''' sets False.
''' </summary>
Public Class stakingvar
    ''' <summary>
    ''' The String fields start as Nothing. Instance calls such as .Trim() or .Length throw
    ''' NullReferenceException until a value is assigned, while VB's Len function returns 0 for
    ''' Nothing.
    ''' </summary>
    Public selectedplan As String
    Public systemalias As String
    Public mastersystem As String
    ''' <summary>
    ''' Single holds about seven significant digits, so large money-like values lose whole units.
    ''' For example, 16,777,216 + 1 stored in a Single stays 16,777,216, because 2^24 is where
    ''' Single stops representing every integer.
    ''' </summary>
    Public percentagestakepercent As Single
    Public percentagestart As Single
    Public percentratchet As Boolean
    Public percentman As Boolean
    Public percentusenumberbets As Boolean
    ''' <summary>
    ''' Integer count. In VB, the / operator on two Integers yields a Double, so 7 / 2 gives 3.5,
    ''' while 7 \ 2 gives 3. Which result a formula gets depends on the operator, not on this
    ''' field's type.
    ''' </summary>
    Public percentnumberbets As Integer
    Public perprofitcheck As Boolean
    Public perprofitvalue As Single
    Public permincheck As Boolean
    Public dalembertresetlevel As Integer
    Public dalembertbank As Single
    Public dalembertper As Single
    Public dalembertswitch As Boolean
    ''' <summary>
    ''' Declared without bounds, so the field is Nothing until an array is assigned or ReDim is
    ''' applied. Reading an element or .Length before then throws. ReDim without Preserve replaces
    ''' the contents with zeros, and assigning the field to another variable shares the same array
    ''' rather than copying it.
    ''' </summary>
    Public dalembertarray() As Integer
    Public parlaybank As Single
    Public parlayper As Single
    ''' <summary>
    ''' Held as Single, while dalembertresetlevel is Integer. When compared with an Integer, the
    ''' Integer widens to Single, so 3 = 3.0F is True, but a stored 2.5 never equals any whole
    ''' count.
    ''' </summary>
    Public parlayresetlevel As Single
    Public parlaylinkswitch As Boolean
    Public parlayarray() As Integer
    ''' <summary>
    ''' Double. Mixing it with the Single fields around it widens the Single to Double, and that
    ''' keeps the Single's binary error. For example, 0.1F widened becomes about 0.100000001490116,
    ''' not 0.1, so equality tests against Double literals can fail.
    ''' </summary>
    Public parlayretain As Double
    Public parlayratchet As Boolean
    Public parlaydaily As Boolean
    ''' <summary>
    ''' Each Boolean ending in c sits beside a value ending in v. Both start at False and 0, so an
    ''' unassigned instance cannot be told apart from one where the flag was cleared and the value
    ''' set to 0.
    ''' </summary>
    Public parlaytargetc As Boolean
    Public parlaytargetv As Double
    Public parlaystopc As Boolean
    Public parlaystopv As Double
    Public parlayignore As Boolean
    Public parlaybespokec As Boolean
    ''' <summary>
    ''' String field, Nothing until assigned. Whatever format it carries is not enforced here, so
    ''' any text, or none, can be stored.
    ''' </summary>
    Public parlaylistv As String
    Public parlayretainstakec As Boolean
    Public prodivisor As Single
    Public prostoploss As Single
    Public proratchetmode As Boolean
    Public proadvancedbank As Single
    Public proadvancedper As Single
    Public proint As Boolean
    Public prostopfixed As Boolean
    Public prostopdynamic As Single
    Public useprotarget As Boolean
    Public protargetper As Double
    ''' <summary>
    ''' advfixed2 and advfixed3 are Single, while advfixed4 is Boolean. The shared prefix and
    ''' numbering do not imply a shared type, and each member must be read with its own type.
    ''' </summary>
    Public advfixed2 As Single
    Public advfixed3 As Single
    Public advfixed4 As Boolean
    Public kellypercent As Single
    Public kellydivisor As Single
    Public kellystart As Single
    Public kellylink As Boolean
    Public rootstart As Single
    Public rootper As Single
    Public squareglobal As Boolean
    Public labstart As Single
    Public labostakevalue As Single
    Public labohighstakevalue As Single
    Public labostop As Single
    Public labreverse As Boolean
    Public retireodds As Single
    Public retirestartbank As Single
    Public retirebankpercent As Single
    Public retirenormalv As Boolean
    Public retireminv As Integer
    Public bookiebank As Single
    Public bookiebet As Single
    Public bookielinked As Boolean
    ''' <summary>
    ''' Unsized Single array, Nothing until assigned. The same rules as dalembertarray apply: bounds
    ''' come only from whatever array is assigned, and a copy of the reference shares the elements.
    ''' </summary>
    Public retiretargetarray() As Single
    Public recstart As Single
    Public recpercent As Single
    Public recamount As Single
    Public reccycle As Integer
    Public reclink As Boolean
    Public recbets As Integer
    Public reccom As Boolean
    Public recinitialstake As Boolean
    Public sawstart As Single
    Public sawtarget As Single
    Public sawstoploss As Integer
    Public sawlink As Boolean
    Public sawreccom As Boolean
    Public sawrec As Boolean
    Public sawstoppervalue As Single
    Public sawstoppercheck As Boolean
    'these are the xyz values
    Public xyz1 As Single
    Public xyz2 As Single
    Public xyz3 As Single
    Public xyz4 As Single
    Public xyz5 As Single
    Public xyz6 As Single
    Public xyz7 As Single
    Public xyz8 As Single
    Public xyz9 As Single
    Public xyz10 As Single
    Public xyz11 As Single
    Public xyz12 As Single
    Public xyz13 As Single
    Public xyz14 As Single
    Public xyz15 As Single
    Public xyz16 As Single
    Public xyz17 As Single
    Public xyz18 As Single
    Public xyz19 As Single
    Public xyz20 As Single
    Public xyzstart As Single
    Public xyzper As Single
    Public xyzwin As Integer
    Public xyzlose As Integer
    Public xyzseq As Integer
    Public xyznormalv As Boolean
    ''' <summary>
    ''' The odds values here are Double while xyzstart and xyzper are Single. Arithmetic that mixes
    ''' them produces Double, as in the parlayretain example.
    ''' </summary>
    Public xyzodds1v As Double
    Public xyzodds2v As Double
    ''' <summary>
    ''' Integer codes with no Enum, so the type accepts any Integer value, including negatives.
    ''' Which numbers carry meaning is not fixed by this class.
    ''' </summary>
    Public xyzoddsdo1v As Integer
    Public xyzoddsdo2v As Integer
    Public xyzoddsdo3v As Integer
    Public xyzoddsdolosev As Integer
    Public xyzresettargetv As Boolean
    Public xyztargetv As Double
    ''' <summary>
    ''' The initializer runs on every New and gives the same value a Boolean gets by default.
    ''' </summary>
    Public xyzlink As Boolean = False
    'end of xyz Values
    Public infinitestartbank As Single
    Public infinitepercent As Single
    Public infwindo As Integer
    Public inflosedo As Integer
    Public infwindopoints As Single
    Public inflosedopoints As Single
    Public inflinkswitch As Boolean
    ''' <summary>
    ''' upxinteger is a single Boolean flag next to the Single limits. Nothing here links it to how
    ''' infwindopoints or inflosedopoints are stored; both remain Single either way.
    ''' </summary>
    Public upxinteger As Boolean
    Public infday As Boolean
    Public infmax As Single
    Public lp28startbank As Single
    Public lp28percent As Single
    Public lp28linkswitch As Boolean
    Public rollbank As Single
    Public rollper As Single
    Public rolllink As Boolean
    Public rt21 As Single
    Public rt22 As Single
    Public rt23 As Integer
    Public rt24 As Boolean
    Public ht1 As Single
    Public ht2 As Single
    Public ht3 As Integer
    Public ht4 As Boolean
    Public ht5 As Boolean
    Public bookiev2no As Integer
    Public bookiev2odds As Single
    Public recthreestart As Single
    Public recthreepercent As Single
    Public recthreecycles As Integer
    Public recthreebets As Integer
    Public recthreerecover As Single
    Public recthreestake As Boolean
    Public recthreecom As Boolean
    Public recthreedynamic As Boolean
    Public coupstartbank As Single
    ''' <summary>
    ''' Decimal values sit beside a Single start bank. In VB, an expression mixing Decimal and
    ''' Single has type Single, so 0.1D times coupstartbank gives a Single result and loses
    ''' Decimal's exact base-10 digits.
    ''' </summary>
    Public couppervalue As Decimal
    Public coupnovalue As Integer
    Public coupdivvalue As Decimal
    Public coupmin2 As Boolean
    Public coupmin3 As Boolean
    Public coupstoploss As Boolean
    Public coupstoplossvalue As Single
    Public onepointstartbank As Single
    Public onepointpercent As Single
    Public onepointlinked As Boolean
    Public onepointfixedlink As Boolean
    Public onepointfixed As Single
    Public onepointold As Boolean
    Public onepointneg As Boolean
    Public iplanstart As Single
    Public iplanpercent As Single
    Public iplanrate As Single
    ''' <summary>
    ''' iplan1 to iplan10 are ten separate Integers. Like the xyz fields, they are reached only by
    ''' name.
    ''' </summary>
    Public iplan1 As Integer
    Public iplan2 As Integer
    Public iplan3 As Integer
    Public iplan4 As Integer
    Public iplan5 As Integer
    Public iplan6 As Integer
    Public iplan7 As Integer
    Public iplan8 As Integer
    Public iplan9 As Integer
    Public iplan10 As Integer
    Public iplanlink As Boolean
    ''' <summary>
    ''' one to thirteen (Single), so1 to so13 (Double) and s1check to s13check (Boolean) are three
    ''' sets of thirteen. They line up by number only through naming, and nothing in the class ties
    ''' a value to its flag or keeps the sets the same length.
    ''' </summary>
    Public one As Single
    Public two As Single
    Public three As Single
    Public four As Single
    Public five As Single
    Public six As Single
    Public seven As Single
    Public eight As Single
    Public nine As Single
    Public ten As Single
    Public eleven As Single
    Public twelve As Single
    Public thirteen As Single
    Public secmaxstake As Single
    Public secstart As Single
    Public seclink As Boolean
    Public so1 As Double
    Public so2 As Double
    Public so3 As Double
    Public so4 As Double
    Public so5 As Double 'stakes now can have decimals
    Public so6 As Double
    Public so7 As Double
    Public so8 As Double
    Public so9 As Double
    Public so10 As Double
    Public so11 As Double
    Public so12 As Double
    Public so13 As Double
    ''' <summary>
    ''' Integer with no range check, so zero and negative values are accepted as assigned.
    ''' </summary>
    Public secrecalc As Integer
    Public s1check As Boolean
    Public s2check As Boolean
    Public s3check As Boolean
    Public s4check As Boolean
    Public s5check As Boolean
    Public s6check As Boolean
    Public s7check As Boolean
    Public s8check As Boolean
    Public s9check As Boolean
    Public s10check As Boolean
    Public s11check As Boolean
    Public s12check As Boolean
    Public s13check As Boolean
    ''' <summary>
    ''' Double paired with the useteststake flag. Setting one does not change the other; each is
    ''' assigned independently.
    ''' </summary>
    Public teststake As Double
    Public useteststake As Boolean
    ''' <summary>
    ''' Plain Integer with no Enum, so out-of-range codes are stored without complaint. Any mapping
    ''' from number to behaviour lives outside this type.
    ''' </summary>
    Public betplacement As Integer
    Public bsp As Boolean
    Public usemaxstakeback As Boolean
    Public usemaxstakelay As Boolean
    ''' <summary>
    ''' maxstakeback and maxstakelay are Double limits, each paired with its own usemaxstake flag
    ''' declared just above. Both limits start at 0.
    ''' </summary>
    Public maxstakeback As Double
    Public maxstakelay As Double
    Public comswitchsystem As Boolean
    Public comsystem As Double
    Public includecancel As Boolean
    Public seriestarget As Boolean
    Public seriestargetdo As Boolean
    Public seriestargetfixed As Boolean
    Public seriesfixtarget As Double
    Public seriespertarget As Double
    Public seriesxvaluecheck As Boolean
    Public seriesxvalue As Integer
    Public seriesstop As Boolean
    Public seriesstopdo As Boolean
    Public seriesstopfixed As Boolean
    Public seriesfixstop As Double
    Public seriesperstop As Double
    Public seriesxstopcheck As Boolean
    Public seriesxstop As Integer
    Public consectargetc As Boolean
    Public consectargetv As Integer
    Public consecstopc As Boolean
    Public consecstopv As Integer
    Public winningbetstargetc As Boolean
    Public winningbetstargetv As Integer
    Public resumerefresh As Boolean
    Public resumearchive As Boolean
    Public resumeupdate As Boolean
    Public resumeupdateprofit As Boolean
    ''' <summary>
    ''' day1 to day7 and day1t to day7t are two sets of seven Booleans. Each member is addressed by
    ''' name, and the two sets are not linked.
    ''' </summary>
    Public day1 As Boolean
    Public day2 As Boolean
    Public day3 As Boolean
    Public day4 As Boolean
    Public day5 As Boolean
    Public day6 As Boolean
    Public day7 As Boolean
    Public day1t As Boolean
    Public day2t As Boolean
    Public day3t As Boolean
    Public day4t As Boolean
    Public day5t As Boolean
    Public day6t As Boolean
    Public day7t As Boolean
    ''' <summary>
    ''' Hours and minutes are separate Integers with no range check, so values such as 25 or -1 are
    ''' stored as given. Any normalising, for example turning 90 minutes into 1:30, has to happen
    ''' where they are combined.
    ''' </summary>
    Public grusstimehours As Integer
    Public grusstimeminutes As Integer
    Public autosystem1 As Boolean
    Public autosystem2 As Boolean
    Public autosystem3 As Boolean
    Public autosystem4 As Boolean
    Public autosystem5 As Boolean
    Public userdetect As Boolean
    Public userconddetect As Boolean
    Public userclear As Boolean
    Public userclearu As Boolean
    ''' <summary>
    ''' ufavop, ufavrank, ufavop2 and ufavrank2 are Integers with no Enum or bounds. The min and max
    ''' fields below are independent Doubles, so nothing here enforces that a min stays at or below
    ''' its max.
    ''' </summary>
    Public ufavop As Integer
    Public ufavrank As Integer
    Public ufavop2 As Integer
    Public ufavrank2 As Integer
    Public ufavclear As Boolean
    Public ufavclearvalue As Integer
    Public uminwin As Double
    Public umaxwin As Double
    Public uminplace As Double
    Public umaxplace As Double
    Public uminextra As Double
    Public umaxextra As Double
    Public uminrunners As Integer
    Public umaxrunners As Integer
    Public uamountmatchedcheck As Boolean
    ''' <summary>
    ''' The amount value is Integer, so it holds only whole numbers up to 2,147,483,647. Assigning a
    ''' fractional value through CInt rounds half to even, so 2.5 becomes 2 and 3.5 becomes 4.
    ''' </summary>
    Public uamountmatchedvalue As Integer
    Public utick As Integer
    'auto 
    Public autominwin As Double
    Public automaxwin As Double
    Public autominplace As Double
    Public automaxplace As Double
    Public autominextra As Double
    Public automaxextra As Double
    Public autodynamic As Boolean
    Public autominrunners As Integer
    Public automaxrunners As Integer
    Public autoamountmatchedcheck As Boolean
    Public autoamountmatchedvalue As Integer
    Public autocheckuser1 As Boolean
    Public autocheckuser2 As Boolean
    Public autochecktipster As Boolean
    Public autofavop As Integer
    Public autofavrank As Integer
    Public autofavop2 As Integer
    ''' <summary>
    ''' autofavrankx2 is a different field from autofavrank above and from autofavrank2 further
    ''' down. Writing one leaves the others unchanged.
    ''' </summary>
    Public autofavrankx2 As Integer
    Public autotick As Integer
    ''' <summary>
    ''' autousesearch is a String, unlike the Boolean use flags around it, so it starts as Nothing
    ''' rather than False.
    ''' </summary>
    Public autousesearch As String
    Public autosearch As String
    Public autousetime As Boolean
    Public autotime1 As Integer
    Public autotime2 As Integer
    Public autousetime2 As Boolean
    Public autotime3 As Integer
    Public autotime4 As Integer
    ''' <summary>
    ''' usestring1v to usestring4v are Booleans paired by number with string1v to string4v. The
    ''' strings start as Nothing whatever the flags hold.
    ''' </summary>
    Public usestring1v As Boolean
    Public usestring2v As Boolean
    Public usestring3v As Boolean
    Public usestring4v As Boolean
    Public string1v As String
    Public string2v As String
    Public string3v As String
    Public string4v As String
    Public autotypemaster As Integer
    ''' <summary>
    ''' The eight-slot autogrey set runs check, op, fav, min, max and add, and each slot is numbered
    ''' 1 to 8. A slot's settings are linked only by the shared suffix, so changing one slot means
    ''' assigning each of its fields.
    ''' </summary>
    Public autogreycheck1 As Boolean
    Public autogreycheck2 As Boolean
    Public autogreycheck3 As Boolean
    Public autogreycheck4 As Boolean
    Public autogreycheck5 As Boolean
    Public autogreycheck6 As Boolean
    Public autogreycheck7 As Boolean
    Public autogreycheck8 As Boolean
    Public autogreyop1 As Integer
    Public autogreyop2 As Integer
    Public autogreyop3 As Integer
    Public autogreyop4 As Integer
    Public autogreyop5 As Integer
    Public autogreyop6 As Integer
    Public autogreyop7 As Integer
    Public autogreyop8 As Integer
    Public autogreyfav1 As Integer
    Public autogreyfav2 As Integer
    Public autogreyfav3 As Integer
    Public autogreyfav4 As Integer
    Public autogreyfav5 As Integer
    Public autogreyfav6 As Integer
    Public autogreyfav7 As Integer
    Public autogreyfav8 As Integer
    Public autogreymin1 As Double
    Public autogreymin2 As Double
    Public autogreymin3 As Double
    Public autogreymin4 As Double
    Public autogreymin5 As Double
    Public autogreymin6 As Double
    Public autogreymin7 As Double
    Public autogreymin8 As Double
    Public autogreymax1 As Double
    Public autogreymax2 As Double
    Public autogreymax3 As Double
    Public autogreymax4 As Double
    Public autogreymax5 As Double
    Public autogreymax6 As Double
    Public autogreymax7 As Double
    Public autogreymax8 As Double
    Public autogreyadd1 As Boolean
    Public autogreyadd2 As Boolean
    Public autogreyadd3 As Boolean
    Public autogreyadd4 As Boolean
    Public autogreyadd5 As Boolean
    Public autogreyadd6 As Boolean
    Public autogreyadd7 As Boolean
    Public autogreyadd8 As Boolean
    ''' <summary>
    ''' The eight-slot autofav set adds chancecheck and chance to check, rank, min, max and add,
    ''' again numbered 1 to 8. autofavrank1 to autofavrank8 are separate from the single autofavrank
    ''' field declared earlier.
    ''' </summary>
    Public autofavcheck1 As Boolean
    Public autofavcheck2 As Boolean
    Public autofavcheck3 As Boolean
    Public autofavcheck4 As Boolean
    Public autofavcheck5 As Boolean
    Public autofavcheck6 As Boolean
    Public autofavcheck7 As Boolean
    Public autofavcheck8 As Boolean
    Public autofavrank1 As Integer
    Public autofavrank2 As Integer
    Public autofavrank3 As Integer
    Public autofavrank4 As Integer
    Public autofavrank5 As Integer
    Public autofavrank6 As Integer
    Public autofavrank7 As Integer
    Public autofavrank8 As Integer
    Public autofavmin1 As Double
    Public autofavmin2 As Double
    Public autofavmin3 As Double
    Public autofavmin4 As Double
    Public autofavmin5 As Double
    Public autofavmin6 As Double
    Public autofavmin7 As Double
    Public autofavmin8 As Double
    Public autofavmax1 As Double
    Public autofavmax2 As Double
    Public autofavmax3 As Double
    Public autofavmax4 As Double
    Public autofavmax5 As Double
    Public autofavmax6 As Double
    Public autofavmax7 As Double
    Public autofavmax8 As Double
    Public autofavchancecheck1 As Boolean
    Public autofavchancecheck2 As Boolean
    Public autofavchancecheck3 As Boolean
    Public autofavchancecheck4 As Boolean
    Public autofavchancecheck5 As Boolean
    Public autofavchancecheck6 As Boolean
    Public autofavchancecheck7 As Boolean
    Public autofavchancecheck8 As Boolean
    Public autofavchance1 As Double
    Public autofavchance2 As Double
    Public autofavchance3 As Double
    Public autofavchance4 As Double
    Public autofavchance5 As Double
    Public autofavchance6 As Double
    Public autofavchance7 As Double
    Public autofavchance8 As Double
    Public autofavadd1 As Boolean
    Public autofavadd2 As Boolean
    Public autofavadd3 As Boolean
    Public autofavadd4 As Boolean
    Public autofavadd5 As Boolean
    Public autofavadd6 As Boolean
    Public autofavadd7 As Boolean
    Public autofavadd8 As Boolean
    Public autofavreverse As Boolean
    ''' <summary>
    ''' String, Nothing until set. Its content is not checked against any format.
    ''' </summary>
    Public cellno As String
    Public exceldynamic As Boolean
    'json
    Public jsonurl As String
    Public jsontipster As String
    Public jsonrefresh As Boolean
    Public jsondynamic As Boolean
    Public jsonfavop As Integer
    Public jsonfavrank As Integer
    Public jsonfavop2 As Integer
    Public jsonfavrank2 As Integer
    Public jsonfavclear As Boolean
    Public jsonfavclearvalue As Integer
    Public jsonminwin As Double
    Public jsonmaxwin As Double
    Public jsonminplace As Double
    Public jsonmaxplace As Double
    Public jsonminextra As Double
    Public jsonmaxextra As Double
    Public jsonminrunner As Integer
    Public jsonmaxrunner As Integer
    Public jsonamountcheck As Boolean
    Public jsonamount As Integer
    Public jsontick As Integer
    Public jsonusetime As Boolean
    Public jsontime1 As Integer
    Public jsontime2 As Integer
    Public jsonusetime2 As Boolean
    Public jsontime3 As Integer
    Public jsontime4 As Integer
    'excel and json criteria

    Public criteria1on As Boolean

    Public criteria1market As Integer
    Public criteria1operator As Integer
    Public criteria1odds As Double

    Public criteria2on As Boolean
    Public criteria2market As Integer
    Public criteria2operator As Integer
    Public criteria2odds As Double

    Public criteria3on As Boolean
    Public criteria3market As Integer
    Public criteria3operator As Integer
    Public criteria3odds As Double

    Public criteria4on As Boolean
    Public criteria4market As Integer
    Public criteria4operator As Integer
    Public criteria4odds As Double

    ''' <summary>
    ''' criteria5 and criteria11 carry a market with a Double split instead of an operator and odds.
    ''' </summary>
    Public criteria5market As Integer 
    Public criteria5split As Double

    Public criteria6nobet As Boolean
    Public criteria7on As Boolean
    Public criteria7market As Integer
    Public criteria7operator As Integer
    Public criteria7odds As Double

    Public criteria8on As Boolean
    Public criteria8market As Integer
    Public criteria8operator As Integer
    Public criteria8odds As Double

    Public criteria9on As Boolean
    Public criteria9market As Integer
    Public criteria9operator As Integer
    Public criteria9odds As Double

    Public criteria10on As Boolean
    Public criteria10market As Integer
    Public criteria10operator As Integer
    Public criteria10odds As Double

    Public criteria11market As Integer
    Public criteria11split As Double

    Public criteria12nobet As Boolean
    Public crtieria13market As Integer
    ''' <summary>
    ''' criteria11on and criteria12on are declared here, apart from their numbered fields above.
    ''' Being fields, declaration order makes no difference to access by name.
    ''' </summary>
    Public criteria11on As Boolean
    Public criteria12on As Boolean

    ''' <summary>
    ''' criteria14 and criteria15 have market, operator and odds fields but no on flag in this
    ''' class.
    ''' </summary>
    Public criteria14market As Integer
    Public criteria15market As Integer
    Public criteria14operator As Integer
    Public criteria15operator As Integer
    Public criteria14odds As Double
    Public criteria15odds As Double
    'end
    'start of multiples
    Public singlebetcheck As Boolean
    Public multibetscheck As Boolean
    Public multicheck1 As Boolean
    Public multicheck2 As Boolean
    Public multicheck3 As Boolean
    Public multicheck4 As Boolean
    ''' <summary>
    ''' Minimum counts are Integer and minimum odds are Double, and each has a second copy ending in
    ''' 2. Every member is independent, with no check that the counts are positive.
    ''' </summary>
    Public multimin As Integer
    Public multimin2 As Integer
    Public multiminodds As Double
    Public multiminodds2 As Double
    Public multiminequal As Integer
    Public multiminequal2 As Integer
    Public multiminequalodds As Double
    Public multiminequalodds2 As Double
    Public multidutch As Integer
    Public multinobet As Boolean
    Public multidosingleoptions As Integer
    ''' <summary>
    ''' Three repeated blocks, each with two check flags, two markets, two operator codes, two odds,
    ''' one domarket code and one nobet flag, cover multisingle slots 1 to 6.
    ''' </summary>
    Public multisinglecheck1 As Boolean
    Public multisinglecheck2 As Boolean
    Public multisinglemarket1 As Integer
    Public multisinglemarket2 As Integer
    Public multisingleop1 As Integer
    Public multisingleop2 As Integer
    Public multisingleodds1 As Double
    Public multisingleodds2 As Double
    Public multisingledomarket1 As Integer
    Public multisinglenobet1 As Boolean
    Public multisinglecheck3 As Boolean
    Public multisinglecheck4 As Boolean
    Public multisinglemarket3 As Integer
    Public multisinglemarket4 As Integer
    Public multisingleop3 As Integer
    Public multisingleop4 As Integer
    Public multisingleodds3 As Double
    Public multisingleodds4 As Double
    Public multisingledomarket2 As Integer
    Public multisinglenobet2 As Boolean
    Public multisinglecheck5 As Boolean
    Public multisinglecheck6 As Boolean
    Public multisinglemarket5 As Integer
    Public multisinglemarket6 As Integer
    Public multisingleop5 As Integer
    Public multisingleop6 As Integer
    Public multisingleodds5 As Double
    Public multisingleodds6 As Double
    Public multisingledomarket3 As Integer
    Public multisinglenobet3 As Boolean
    Public multicheck100 As Boolean
    Public multicheck101 As Boolean
    ''' <summary>
    ''' multiselections1 and multiselections1v are distinct Integer fields, and so are the pair
    ''' ending in 2. Assigning one does not update its partner.
    ''' </summary>
    Public multiselections1 As Integer
    Public multiselections2 As Integer
    Public multiselections1v As Integer
    Public multiselections2v As Integer
    'end of multiples
    'override sel
    Public override1 As Boolean
    Public override2 As Boolean
    Public override3 As Boolean
    Public override4 As Boolean
    Public override5 As Boolean
    Public override6 As Boolean
    Public override7 As Boolean
    Public override8 As Boolean
    Public override9 As Boolean
    Public override10 As Boolean
    ''' <summary>
    ''' Each of sel1 to sel4 has the same seventeen fields: an on2c flag with markets, ops, odds and
    ''' places 1 and 2, then an on4c flag with markets and ops 3 and 4, odds 3 and 4, and place3v.
    ''' </summary>
    Public sel1on2c As Boolean
    Public sel1market1v As Integer
    Public sel1market2v As Integer
    Public sel1op1v As Integer
    Public sel1op2v As Integer
    Public sel1odds1v As Double
    Public sel1odds2v As Double
    Public sel1place1v As Integer
    Public sel1place2v As Integer
    Public sel1on4c As Boolean
    Public sel1market3v As Integer
    Public sel1market4v As Integer
    Public sel1op3v As Integer
    Public sel1op4v As Integer
    Public sel1odds3v As Double
    Public sel1odds4v As Double
    Public sel1place3v As Integer
    Public sel2on2c As Boolean
    Public sel2market1v As Integer
    Public sel2market2v As Integer
    Public sel2op1v As Integer
    Public sel2op2v As Integer
    Public sel2odds1v As Double
    Public sel2odds2v As Double
    Public sel2place1v As Integer
    Public sel2place2v As Integer
    Public sel2on4c As Boolean
    Public sel2market3v As Integer
    Public sel2market4v As Integer
    Public sel2op3v As Integer
    Public sel2op4v As Integer
    Public sel2odds3v As Double
    Public sel2odds4v As Double
    Public sel2place3v As Integer
    Public sel3on2c As Boolean
    Public sel3market1v As Integer
    Public sel3market2v As Integer
    Public sel3op1v As Integer
    Public sel3op2v As Integer
    Public sel3odds1v As Double
    Public sel3odds2v As Double
    Public sel3place1v As Integer
    Public sel3place2v As Integer
    Public sel3on4c As Boolean
    Public sel3market3v As Integer
    Public sel3market4v As Integer
    Public sel3op3v As Integer
    Public sel3op4v As Integer
    Public sel3odds3v As Double
    Public sel3odds4v As Double
    Public sel3place3v As Integer
    Public sel4on2c As Boolean
    Public sel4market1v As Integer
    Public sel4market2v As Integer
    Public sel4op1v As Integer
    Public sel4op2v As Integer
    Public sel4odds1v As Double
    Public sel4odds2v As Double
    Public sel4place1v As Integer
    Public sel4place2v As Integer
    Public sel4on4c As Boolean
    Public sel4market3v As Integer
    Public sel4market4v As Integer
    Public sel4op3v As Integer
    Public sel4op4v As Integer
    Public sel4odds3v As Double
    Public sel4odds4v As Double
    Public sel4place3v As Integer
    ''' <summary>
    ''' sel5placev stands alone; no other sel5 field is declared.
    ''' </summary>
    Public sel5placev As Integer

    Public bettimer As Boolean
    ''' <summary>
    ''' Integer with no range check, so zero or negative values are stored as given.
    ''' </summary>
    Public bettimervalue As Integer
    Public bettimerassumewin As Boolean
    Public bettimerupdate As Boolean
    Public updateodds As Boolean
    Public quickresultsplit As Boolean
    Public systemfastresults As Boolean
    'lay levelling stakes
    Public laylevelstart As Single
    Public laylevelper As Single
    Public laylevelrecalc As Boolean
    Public laylevelratchet As Boolean
    Public laylevelusenumberbets As Boolean
    ''' <summary>
    ''' The bet count is Integer, beside Single start and percentage fields. Dividing one of them by
    ''' this count with / gives a Single or Double quotient, and a count of 0 gives Infinity or NaN
    ''' rather than an exception.
    ''' </summary>
    Public laylevelnumberbets As Integer
    'end
    Public layperliabilitypercent As Single
    Public layperliabilitybank As Single
    Public layperliabrecalc As Boolean
    Public layperliabratchet As Boolean
    Public layperliabusenumberbets As Boolean
    Public layperliabnumberbets As Integer
    'lay mixed
    Public laymixstart As Single
    Public laymixedstakevalue As Single
    Public laymixedliabvalue As Single
    ''' <summary>
    ''' The cutoff is Single here, while layladdercutoff further down is Integer.
    ''' </summary>
    Public laymixedcutoffvalue As Single
    Public laymixedreverse As Boolean
    Public laymixedrecalc As Boolean
    Public laymixedratchet As Boolean
    Public laymixedusenumberbets As Boolean
    Public laymixednumberbets As Integer
    'end
    'mari values
    Public laymariabank As Single
    ''' <summary>
    ''' laymariadaysbets is an Integer count, beside Single bank and level fields and the two flags
    ''' at the end of this group.
    ''' </summary>
    Public laymariadaysbets As Integer
    Public laymarianewday As Boolean
    ''' <summary>
    ''' laymarial1 to laymarial6 and laymariap1 to laymariap6 are declared out of numeric order.
    ''' That has no effect on access, because each is read by name.
    ''' </summary>
    Public laymarial1 As Single
    Public laymarial2 As Single
    Public laymarial3 As Single
    Public laymariap4 As Single
    Public laymariap5 As Single
    Public laymariap6 As Single
    Public laymarial4 As Single
    Public laymarial5 As Single
    Public laymarial6 As Single
    Public laymariap1 As Single
    Public laymariap2 As Single
    Public laymariap3 As Single
    Public laymariabands As Boolean
    Public laymarialiab As Boolean
    'end of mari
    'ladder backtest
    Public layladderstart As Single
    Public layladderper As Single
    ''' <summary>
    ''' Integer cutoff, so a Single value converted through CInt rounds half to even before it is
    ''' stored.
    ''' </summary>
    Public layladdercutoff As Integer
    Public layladderreccom As Boolean
    Public layladderratchet As Boolean
    Public layladdertreatloss As Boolean
    'end
    'lay kelly
    Public laykellyliab As Boolean
    Public laykellyexpected As Single
    Public laykellydivisor As Single
    Public laykellybank As Single
    Public laykellyfixed As Boolean
    'end
    'laysystem 14
    Public lay14start As Single
    Public lay14per As Single
    Public lay14link As Boolean
    Public lay14treatloss As Boolean
    'end
    'lay system high profit low risk
    Public layhiprostartbank As Single
    Public layhipropercent As Single
    Public layhiprolink As Boolean
    Public layhiprotreatloss As Boolean
    'lay percentage of recovery backtest(pull from backtest file)
    Public layperrecstart As Single
    Public layperrecpercent As Single
    ''' <summary>
    ''' layperrecamount is Integer, while recamount is Single. The same Integer rounding applies
    ''' when a fractional value is converted into it.
    ''' </summary>
    Public layperrecamount As Integer
    Public layperreccycle As Integer
    Public layperreclink As Boolean
    Public layperrecbets As Integer
    Public layperreccom As Boolean
    Public layperrecinitialstake As Boolean
    Public layperrectreatloss As Boolean
    'lay percentage of recovery liability values
    Public layperrecstartliab As Single
    Public layperrecpercentliab As Single
    Public layperrecamountliab As Integer
    Public layperreccycleliab As Integer
    Public layperreclinkliab As Boolean
    Public layperrecbetsliab As Integer
    Public layperreccomliab As Boolean
    Public layperrecinitialstakeliab As Boolean
    Public layperrectreatlossliab As Boolean
    Public layperrectype As Boolean
    'end of perrec liability
    'end of perrec
    'lay laboucere
    Public laylabstart As Single
    Public laylabostakevalue As Single
    Public laylabohighstakevalue As Single
    Public laylabostop As Single
    Public laylabreverse As Boolean
    'end of laboucere
    'lay xyz values
    Public layxyz1 As Single
    Public layxyz2 As Single
    Public layxyz3 As Single
    Public layxyz4 As Single
    Public layxyz5 As Single
    Public layxyz6 As Single
    Public layxyz7 As Single
    Public layxyz8 As Single
    Public layxyz9 As Single
    Public layxyz10 As Single
    Public layxyz11 As Single
    Public layxyz12 As Single
    Public layxyz13 As Single
    Public layxyz14 As Single
    Public layxyz15 As Single
    Public layxyz16 As Single
    Public layxyz17 As Single
    Public layxyz18 As Single
    Public layxyz19 As Single
    Public layxyz20 As Single
    Public layxyzstart As Single
    Public layxyzper As Single
    Public layxyzwin As Integer
    Public layxyzlose As Integer
    Public layxyzseq As Integer
    Public layxyzlink As Boolean

    ''' <summary>
    ''' layxyzresettargetv and layxyztargetv pair a Boolean flag with a Double target, matching the
    ''' xyzresettargetv and xyztargetv pair in the back-side set.
    ''' </summary>
    Public layxyzresettargetv As Boolean
    Public layxyztargetv As Double
    'end of xyz
    'lay updown
    Public layupdownstart As Single
    Public layupdownper As Single
    Public layupdownwin As Integer
    Public layupdownlose As Integer
    'end
    'go off betting on draws method
    Public laygoffstart As Single
    Public laygoffpercent As Single
    Public laygoffswitch As Boolean
    Public laygofflarge As Single
    ''' <summary>
    ''' laygoffrecover is an Integer among Single settings, so it holds whole numbers only.
    ''' </summary>
    Public laygoffrecover As Integer
    Public laygoffcom As Boolean
    ''' <summary>
    ''' The layonepoint fields repeat the onepoint names with a lay prefix. They are independent
    ''' fields, so assigning onepointpercent leaves layonepointpercent unchanged.
    ''' </summary>
    Public layonepointstartbank As Single
    Public layonepointpercent As Single
    Public layonepointlinked As Boolean
    Public layonepointfixedlink As Boolean
    Public layonepointfixed As Single
    Public layonepointold As Boolean
    Public layonepointneg As Boolean
    Public lay1pointtreatloss As Boolean

    Public autodrifttickon As Boolean
    Public autodriftpercenton As Boolean
    ''' <summary>
    ''' The tick and percent values are Integer, so the percentages hold whole numbers only; 2.5
    ''' cannot be stored.
    ''' </summary>
    Public autodrifttick As Integer
    Public autodriftpercent As Integer
    Public autosteamtickon As Boolean
    Public autosteampercenton As Boolean
    Public autosteamtick As Integer
    Public autosteampercent As Integer
    ''' <summary>
    ''' The usteam, autoglobalsteam and jsonsteam sets each hold an on flag, an op code, a value and
    ''' a tick count. All of them are Integers apart from the Boolean flags.
    ''' </summary>
    Public usteamon As Boolean
    Public usteamop As Integer
    Public usteam As Integer
    Public usteamticks As Integer
    Public autoglobalsteamon As Boolean
    Public autoglobalsteamop As Integer
    Public autoglobalsteam As Integer
    Public autoglobalsteamticks As Integer
    Public jsonsteamon As Boolean
    Public jsonsteamop As Integer
    Public jsonsteam As Integer
    Public jsonsteamticks As Integer

End Class
