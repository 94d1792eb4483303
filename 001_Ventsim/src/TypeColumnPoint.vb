''' <summary>
''' Holds one Integer per attribute, covering geometry, box corners, fan settings, gas, pressure,
''' heat, rock and radon, plus a single Boolean, ColumnSet. Every attribute field is Integer even
''' where the name suggests a name, message or measured quantity, so none of them can hold text or
''' fractional values directly. A new instance has every Integer at 0 and ColumnSet False, so a
''' field never assigned reads the same as one set to 0. Being a Structure, assignment or ByVal
''' passing copies every field, so edits to a copy leave the original unchanged.
''' </summary>
Public Structure typeColumnPoint
    ''' <summary>
    ''' Dim inside a Structure means Public, so ColumnSet is as reachable as the fields below; it is
    ''' the only Boolean member and starts False in a new instance.
    ''' </summary>
    Dim ColumnSet As Boolean
    Public main As Integer
    Public entrynode As Integer
    Public exitnode As Integer
    Public branchname As Integer
    Public survey As Integer
    Public errormessage As Integer


    ''' <summary>
    ''' Two endpoint triples: x1, y1, z1 for the first point and x2, y2, z2 for the second.
    ''' </summary>
    Public x1 As Integer
    Public y1 As Integer
    Public z1 As Integer
    Public x2 As Integer
    Public y2 As Integer
    Public z2 As Integer

    ''' <summary>
    ''' Box corner numbering goes 1, 2 and then 4; there is no boxx3 or boxy3 field.
    ''' </summary>
    Public boxx1 As Integer
    Public boxy1 As Integer
    Public boxx2 As Integer
    Public boxy2 As Integer

    Public boxx4 As Integer
    Public boxy4 As Integer
    Public group As Integer
    Public width As Integer
    Public height As Integer
    Public area As Integer
    Public perimeter As Integer
    Public obstruction As Integer
    Public shapetype As Integer
    Public drivetype As Integer

    Public branchid As Integer
    Public uniqueno As Integer
    Public ventfirepreset As Integer
    Public branchno As Integer
    Public script As Integer
    Public simdate As Integer
    Public dynamicTime As Integer
    Public showflag As Integer
    Public branchflags As Integer
    Public branchflags2 As Integer
    Public iconposition As Integer

    ''' <summary>
    ''' fanconfig is an Integer, not the fanConfig enum type from PublicEnums, even though VB treats
    ''' the two names as the same spelling.
    ''' </summary>
    Public fantype As Integer
    Public fannumbers As Integer
    Public SimCurve As Integer
    Public curve As Integer
    Public fanconfig As Integer
    Public fanoff As Integer
    Public fanblocked As Integer
    Public fanspeed As Integer
    Public simpointer As Integer
    Public fanreverseflag As Integer
    Public fanrunreverse As Integer
    Public fanuseasjet As Integer

    'Used For Gases
    Public baseconcentration As Integer
    ''' <summary>
    ''' simconcentration and simconcentrationOut form an in/out pair, the same split used by
    ''' dustIN/dustOUT and later by fogIn/fogOut and radonIn/radonOut.
    ''' </summary>
    Public simconcentration As Integer
    Public simconcentrationOut As Integer
    Public warningKey As Integer
    Public guid As Integer
    Public dustSource As Integer
    Public dustIN As Integer
    Public dustOUT As Integer
    Public explosives As Integer
    Public delaytime As Integer
    Public dispersionRate As Integer
    Public dispersionType As Integer 'egrp
    Public dispersionTime As Integer
    Public spreadtime As Integer
    Public tunnelType As Integer
    Public endtime As Integer
    ''' <summary>
    ''' arrayfrom and arrayto form a from/to pair, like pressurefrom and pressureto below.
    ''' </summary>
    Public arrayfrom As Integer
    Public arrayto As Integer
    Public gastype As Integer
    Public gassource As Integer
    Public primarylayer As Integer
    Public secondarylayer As Integer

    Public length As Integer
    Public quantity As Integer
    Public quantityFix As Integer
    Public massFix As Integer
    Public powerfix As Integer
    Public drymass As Integer
    Public fixQR As Integer 'egrp
    Public resistance As Integer
    Public resistanceCalc As Integer
    Public resistancetype As Integer
    Public orificeArea As Integer
    Public orificeFlag As Integer
    Public kfactor As Integer
    Public kfactortype As Integer
    Public shockfactor As Integer
    Public shocktype As Integer
    Public heatType As Integer
    Public rockType As Integer 'egrp
    ''' <summary>
    ''' Pressure fields start with the from/to ends and follow with one entry per component name
    ''' (friction, SimPressure, NVP, Res, fix, fan, Eff).
    ''' </summary>
    Public pressurefrom As Integer
    Public pressureto As Integer
    Public pressurefriction As Integer
    Public pressureSimPressure As Integer
    Public pressureNVP As Integer
    Public pressureRes As Integer
    Public pressurefix As Integer
    Public pressurefan As Integer
    Public pressureEff As Integer
    Public wallExclude As Integer
    Public backfill As Integer  'egrp
    Public fanPower As Integer
    Public pressureStaticP As Integer
    Public airdensity As Integer
    Public evasePresent As Integer
    Public evaseSize As Integer
    Public smoke As Integer
    Public stage As Integer
    Public sensors As Integer
    Public remotestation As Integer 'unused
    Public remotestation1 As Integer 'unused
    Public remotestation2 As Integer 'unused
    Public remotestation3 As Integer 'unused
    Public remotestation4 As Integer 'unused
    Public remotestation5 As Integer 'unused
    Public remotestation6 As Integer 'unused
    Public remotestation7 As Integer 'unused
    Public remotestationID As Integer 'unused
    Public iconpos As Integer
    Public recirculationloop As Integer
    Public recirculationPerc As Integer
    Public recirculationStrm As Integer

    ''' <summary>
    ''' Heat inputs come as linear/point pairs (heatlinearw with heatpointkw, latentheatLw with
    ''' latentheatkw, rlinearkg with rpointkg); the same split recurs later in fuelLinear and
    ''' fuelPoint.
    ''' </summary>
    Public blast As Integer
    Public airtype As Integer
    Public heatActive As Integer 'egrp
    Public dieselkw As Integer
    Public dieselkwL As Integer
    Public heatlinearw As Integer
    Public heatpointkw As Integer
    Public refrigerationkW As Integer 'unused
    Public heatFixW As Integer
    Public heatFixD As Integer
    Public heatDPM As Integer
    Public activateSmoke As Integer
    Public latentheatLw As Integer
    Public latentheatkw As Integer
    Public oxidationkw As Integer
    Public rlinearkg As Integer
    Public rpointkg As Integer
    Public rockdiffuse As Integer
    Public rockspecheat As Integer
    Public rockconductivity As Integer
    Public rockwetfraction As Integer 'egrp

    ''' <summary>
    ''' rockage/rockage2 and rockvrt1/rockvrt2 are numbered pairs of the same attribute.
    ''' </summary>
    Public rockage As Integer
    Public rockage2 As Integer
    Public rockdensity As Integer
    Public faceAdvance As Integer
    Public rockvrt1 As Integer
    Public rockvrt2 As Integer

    'Only used by calculations and not stored
    Public dbairin As Integer
    ''' <summary>
    ''' Together with dbairin above, these make twelve fields: db, p and wb, each with in, out,
    ''' mid-in and mid-out; declaration order varies, as dbmidairout comes before dbmidairin.
    ''' </summary>
    Public dbairout As Integer
    Public dbmidairout As Integer
    Public dbmidairin As Integer
    Public pairin As Integer
    Public pairout As Integer
    Public pmidairin As Integer
    Public pmidairout As Integer
    Public wbairin As Integer
    Public wbairout As Integer
    Public wbmidairin As Integer
    Public wbmidairout As Integer

    Public heatCalcSens As Integer
    Public heatCalcLat As Integer
    Public heatCalcCond As Integer

    'Gases
    Public pathways As Integer 'egrp
    Public dieselemit As Integer 'egrp
    ''' <summary>
    ''' Four gas markers pair a first with a last value on both the exit and the entry side.
    ''' </summary>
    Public gasFirstExit As Integer
    Public gasLastExit As Integer
    Public gasFirstEntry As Integer
    Public gasLastEntry As Integer
    Public gasSet As Integer
    Public gasLinear As Integer
    Public gasLinearFlow As Integer
    Public wetness As Integer
    Public gasP As Integer
    Public fogIn As Integer
    Public fogOut As Integer
    Public favourite As Integer
    Public radonSim As Integer
    Public radonFlow As Integer
    Public radonWLSet As Integer
    Public radonAdd As Integer
    Public radonSet As Integer
    Public radonWL As Integer
    Public radonIn As Integer
    Public radonOut As Integer

    Public pqP As Integer
    Public pqQ As Integer
    Public pqL As Integer
    Public leakageType As Integer 'egrp
    Public fuelType As Integer 'egrp
    Public fuelPoint As Integer
    Public fuelLinear As Integer

    ''' <summary>
    ''' Sixteen fields: wb and db, each with low and high, each for in, out, midin and midout,
    ''' following the in/out/mid layout of the calculation fields above.
    ''' </summary>
    Public wblowin As Integer
    Public wbhighin As Integer
    Public dblowin As Integer
    Public dbhighin As Integer
    Public wblowout As Integer
    Public wbhighout As Integer
    Public dblowout As Integer
    Public dbhighout As Integer
    Public wblowmidin As Integer
    Public wbhighmidin As Integer
    Public dblowmidin As Integer
    Public dbhighmidin As Integer
    Public wblowmidout As Integer
    Public wbhighmidout As Integer
    Public dblowmidout As Integer
    Public dbhighmidout As Integer
    Public ErrorBranch As Integer

    ''' <summary>
    ''' The closing duct and regulator fields, like all the rest, read 0 in a new instance.
    ''' </summary>
    Public ductHeatTransferType As Integer
    Public regulatorType As Integer
    Public regulatorOpening As Integer

End Structure
