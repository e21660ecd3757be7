' Holds the shared state and startup logic of a rainfall-driven sizing program for treatment
' tanks. Public fields carry site, rainfall, solids, unit and per-model tank data between the
' forms and the external Hydrosize routine. Main installs exception handlers, sets up file-based
' ActiveLock licensing, and fills defaults through Stordef, TSSdef, Sitedef, Modeldef and
' Baffledef. That order matters because Baffledef reads the diameters and Nmodel that Modeldef
' sets. It then enforces registration and shows the menu and main forms modally. Units switches
' between English and metric labels and converts stored values, with LMetric recording which
' system those values are currently held in.
Imports System.Threading

Module Module1
    Public Apppath As String 'path name of application file
    Public Version As String
    Public Appyear As String
    Public reguser As String 'user name registration
    Public reglock As String
    Public regcode As String
    ''' <summary>
    ''' Baffledef selects its tables on this value, and Modeldef builds model names from it, so a
    ''' value outside the four codes leaves the tables unset and yields names from the non-HG
    ''' branch.
    ''' </summary>
    Public Product As String 'Name of Product: HS, HG, HD or HF
    Public Recunit As String
    Public TSSDist As String 'partical size distribuation
    Public ipage As Integer
    Public Temp As Single 'water temperature
    Public Ipic As Integer
    Public Nmodel As Integer '# of sizes of model
    Public RecSize As Integer
    Public UnitSize As Integer
    ''' <summary>
    ''' Unit system the user chose: 0 is English and 1 is metric. Modeldef, Baffledef, TSSdef and
    ''' Units all branch on it.
    ''' </summary>
    Public Metric As Integer
    ''' <summary>
    ''' Unit system the stored numbers are actually in. Units converts only when this differs from
    ''' Metric and then sets it to match, so repeated calls do not convert twice.
    ''' </summary>
    Public LMetric As Integer
    Public Area As Single
    Public Imperv As Single
    Public Imparea As Single 'impervious Area considered
    Public Slope As Single
    ''' <summary>
    ''' Shared loop counter that Baffledef, Sitedef and Units use as their For variable. A caller
    ''' looping on icnt while calling them would find it overwritten.
    ''' </summary>
    Public icnt As Integer
    Public Dinpipe As Single 'influent pipe diameter
    Public PSlope As Single 'Pipe slope
    Public Depunit As String 'Unit of depth
    Public Areunit As String 'Unit of area
    Public Intunit As String 'Unit of Intensity
    Public Velunit As String 'Unit of velocity
    Public Storunit As String 'Unit of Storage capacity
    Public Flowunit As String 'Unit of Flowrate
    Public Widunit As String 'Unit of width
    Public Curbunit As String 'Unit of curbage
    Public Vapunit As String 'Unit of evaporation
    Public Loadunit As String 'unit of Loading
    Public Tempunit As String 'Unit of temperature
    Public Rainstate As String
    Public Idrain As Integer
    ''' <summary>
    ''' Main sets this to 99999 as its default. Units rescales it by 35.31467 between ft3/s and
    ''' m3/s.
    ''' </summary>
    Public Bypass As Single
    ' questo parametro serve per la rimozione dei solidi trattati in prima vasca
    Public Pflow As Single
    Public TSSpass As Integer 'flag tha whether to include treated flow in TSS calculations
    Public Numps As Integer
    Public Rainfile As String 'Rainfall file
    Public Rfile As String 'long rainfall file name
    Public Istrt As Integer
    Public Iend As Integer
    Public Nrain As Integer
    Public Rainloc As String 'Rainfall location
    Public Timestep As Integer 'Rainfile timestep(min)
    Public Lat As String
    Public Longit As String
    Public PercentCheck As Single
    Public Elev As Single
    Public Nstor As Integer
    Public istop As Integer
    Public Imaint As Single 'Intensity for short-term maintenance
    Public Istyle As Integer
    Public Pcurve As Integer
    Public defwid As Integer
    Public Title1 As String
    Public Title2 As String
    Public Infile As String
    Public Outfile As String
    Public Oldout As String
    Public Saveout As String
    Public OldSave As String
    Public Model1 As String
    Public Model2 As String
    Public Model3 As String
    Public Model4 As String
    Public Model5 As String
    Public Model6 As String
    Public Model7 As String
    Public Model8 As String
    Public Model9 As String
    Public HG10VA As String
    Public Gallunit As String 'unit of Gallonage
    Public Kalc As Integer
    Public Kwash As Integer
    Public Washpo As Single
    Public Rcoef As Single
    Public Basins As Single 'surface area of sedimentation basins (ac)
    Public LoadMethod As Integer
    Public Gqlen As Single
    Public defcurb As Integer
    Public Reffdd As Single
    Public Klnbgn As Integer
    Public Klnend As Integer
    Public Clfreq As Single
    Public Intrain As Integer
    Public Intens As Single
    Public AverageSweep As Single
    Public Iros As Integer
    Public Irosad As Integer
    Public Erodar As Single
    Public Erlen As Single
    Public Soilf As Single
    Public Cropmf As Single
    Public Contpf As Single
    Public Sweepeff As Single
    Public Bflow As Single
    Public HLAllow As Single 'allowable headloss
    Public HLPeak As Single
    Public Index As HelpNavigator
    Public EventMeanConcentration As Single 'Storm Event Mean Concentration
    Public Preoil As Integer
    ''' <summary>
    ''' Main resets this to 0 before its checks, so the licensing setup and the Acquire check always
    ''' run.
    ''' </summary>
    Public Ireg As Integer 'Registration variable
    Public L1 As Integer
    Public L2 As Integer
    Public L3 As Integer
    Public L4 As Integer
    Public L5 As Integer
    Public L6 As Integer
    Public L7 As Integer
    Public L8 As Integer
    Public L9 As Integer
    Public L10 As Integer
    Public L11 As Integer
    Public L12 As Integer
    Public L13 As Integer
    Public L14 As Integer
    Public L15 As Integer
    Public L16 As Integer
    Public L17 As Integer
    Public IPeclet As Integer
    Public Ifines As Integer
    Public Kf As Single
    Public dnorm As Single
    Public dcrit As Single
    Public SE As Single
    Public Hdloss As Single
    Public Hdldep As Single
    Public Nintvar As Integer 'Number of integer CMF variables
    Public Nrealvar As Integer 'Number of real (float) CMF variables
    Public Curbfact As Single
    Public iwn As Integer
    Public pipen As Single
    ''' <summary>
    ''' Length conversion divisor: 1 in English units and 3.28083 in metric (set by Units).
    ''' Baffledef divides tank volumes by it.
    ''' </summary>
    Public Lconv As Single
    Public Rainrow() As String
    Public TxtDepth As String
    Public QPeak As Single 'highest flowrate during rainfall record
    Public TSSCrit As Single
    Public TxtQpeak As String
    Public rect As Rectangle
    Public DrawRectangle_Mouse_X_Start As Integer
    Public DrawRectangle_Mouse_Y_Start As Integer
    Public DrawRectangle_Mouse_X_End As Integer
    Public DrawRectangle_Mouse_Y_End As Integer
    Public wmffile As String
    Public Hlmax As Integer

    'Percolation Variables
    '---------------------
    Public Perc As Single 'whether to print percolation results
    Public NCart As Single 'Number of Cartridges
    Public Perfp As Single 'perimeter of permeable pavers (ft)
    Public Perfd As Single 'depth of Gravel layer (ft)
    Public TrenchL As Single 'Trench length (ft)
    Public TrenchW As Single 'Trench Width (ft)
    Public TrenchD As Single 'Trench depth (ft)
    Public TrenchN As Single
    Public HFTSS As Single
    Public HGQ As Single
    Public HFByp As Single 'bypass flow rate for hydrofilter
    Public TrenchByp As Single 'bypass flowrate for trench (higher flow rates)
    Public TrenchVol As Single 'storage volume in the gravel trench(cf)
    Public PercQ As Single 'highest flowrate achiveable without bypass
    Public PercA As Single 'Trench Area
    Public TrenchNA As Single
    Public NPercAA As Integer
    Public PercQA As Single
    Public FiltQ As Single 'Trench flow rate
    Public Inf As Integer
    Public FiltVPct As Single
    Public FiltTPct As Single
    Public ppt As Single
    Public rpage As Single
    Public CartQ As Single
    Public HDBypass As Boolean
    Public Maxh As Single 'Maximum headloss for rainsand (HLMAX)
    Public OrificeD As Single
    Public Qful As Single
    Public QUS As Single
    Public Dpipeft As Single
    Public HDBy As Single
    Public TSSreq As Integer 'whether to calculate solids removal for regulatory flowrate
    Public RecModel As String
    Public Iselect As Integer

    'REGULATORY / LID VARIABLES
    '--------------------------
    Public Qmin As Single 'Regulatory Flowrate
    Public Opslope As Single 'opslope variable required by lateral model
    '-(slope of outflow pipe)
    Public Minpipe As Integer ' siphion pipe diameter (in mimimum)
    Public imagenull As Integer
    Public HDinsert As Integer 'Step from the HydroDome's size to its insert: -1, 0 or 1; 9 for none
    Public Custinsert As String 'Custom insert model chosen for the HydroDome, e.g. "HD 6"
    Public HDgo As Single 'Conditions to satisfy to go ahead and quantify a site for mass removal
    Public PreHDModel As String 'Pre HydroDome Model
    Public Q1 As Single

    ' ActiveLock 3.6 licensing variables
    Public Hydrolock As ActiveLock3_6NET._IActiveLock
    ''' <summary>
    ''' Declared WithEvents so this module can handle the notifier's events. Main assigns it from
    ''' Hydrolock.EventNotifier after creating the licensing object.
    ''' </summary>
    Public WithEvents ActivelockEventSink As ActiveLock3_6NET.ActiveLockEventNotifier

    ''' <summary>
    ''' External native routine in Hydrosize.dll. Each string is followed by a ByVal Integer that
    ''' carries its length. Array-type data such as SDiam and Flowtrt is declared as a single ByRef
    ''' Single, so the callee gets the address of the element the caller passes. ByRef lets the
    ''' routine both read and overwrite the caller's variables.
    ''' </summary>
    Public Declare Sub Hydrosize Lib "Hydrosize.dll" (ByRef Title1 As String, ByVal L1 As Integer,
        ByRef Title2 As String, ByVal l2 As Integer, ByRef Infile As String, ByVal l3 As Integer,
        ByRef Outfile As String, ByVal l4 As Integer, ByRef Rainloc As String, ByVal l5 As Integer,
        ByRef Rainstate As String, ByVal l6 As Integer, ByRef Idrain As Integer, ByRef Nmodel As Integer,
        ByRef Nstor As Integer, ByRef iwn As Integer, ByRef SDiam As Single, ByRef Numps As Integer,
        ByRef SGPS As Single, ByRef SPCT As Single, ByRef WatershedVars As Single, ByRef Flowtrt As Single,
        ByRef TSSrem As Single, ByRef StorQ As Single, ByRef StorV As Single, ByRef Dtanki As Single,
        ByRef TankVolumeFirst As Single, ByRef TankVolumeSecond As Single, ByRef Atank As Single,
        ByRef Sedmax As Single, ByRef Bafflh As Single, ByRef EvaporationRates As Single,
        ByRef Dinpipe As Single, ByRef PSlope As Single, ByRef QTreat As Single, ByRef LowFlow As Single,
        ByRef Nintvar As Integer, ByRef Intvar As Integer, ByRef Nrealvar As Integer, ByRef Realvar As Single,
        ByRef Qfact As Single, ByRef Elev As Single,
        ByRef Model1 As String, ByVal l9 As Integer, ByRef Model2 As String, ByVal l10 As Integer,
        ByRef Model3 As String, ByVal l11 As Integer, ByRef Model4 As String, ByVal l12 As Integer,
        ByRef Model5 As String, ByVal l13 As Integer, ByRef Model6 As String, ByVal l14 As Integer,
        ByRef Model7 As String, ByVal l15 As Integer, ByRef Model8 As String, ByVal l16 As Integer,
        ByRef Istyle As Integer, ByRef TSSpass As Integer, ByRef Bflow As Single, ByRef Temp As Single,
        ByRef Rint As Single, ByRef Pctvrint As Single, ByRef IPeclet As Integer, ByRef Ifines As Integer,
        ByRef TrenchNA As Single, ByRef TrenchL As Single, ByRef TrenchW As Single, ByRef TrenchD As Single,
        ByRef NPercAA As Integer, ByRef PercQA As Single, ByRef FiltQ As Single, ByRef Inf As Integer,
        ByRef PercPct As Single, ByRef FiltVPct As Single, ByRef FiltTPct As Single, ByRef Pflow As Single)

    Public printLine As Integer = 0
    ''' <summary>
    ''' Per-model arrays below are indexed from 1 to Nmodel. The procedures here fill only slots 1
    ''' to 8, and index 0 is never used by them.
    ''' </summary>
    Public Model(20) As String 'Device model name
    Public DTanki(20) As Single 'Tank depth
    ''' <summary>
    ''' For the HS product, Baffledef computes this as pi × (diam/2)² × depth / Lconv. It holds ft3
    ''' in English units, and Units rescales it by 35.315.
    ''' </summary>
    Public TankVolumes(20) As Single 'Vall treat vol
    Public TankVolumeFirst(20) As Single 'Volume init tank
    Public TankVolumeSecond(20) As Single 'Volume final tank
    Public Atank(20) As Single 'horiz X-sec area
    Public Totvol(20) As Single 'Tank volume gal
    Public Floatvol(20) As Single 'Floatables Storage volume of Tank gal
    Public Sedvol(20) As Single 'Solids setting volume of tank
    Public Sedmax(20) As Single 'Maximum sediment depth in sump
    Public Bafflh(20) As Single
    Public BafflA(20) As Single
    Public OutletBoxWidth(20) As Single
    Public OutletBoxHeight(20) As Single
    Public Drop(20) As Single
    Public diam(20) As Single 'Tank diameters
    Public comline(30) As String
    Public Pics(15) As PictureBox
    Public Flowtrt(20) As Single 'Flow Treated
    Public TSSrem(20) As Single 'TSS Removal
    Public QTreat(20) As Single
    ''' <summary>
    ''' Sized 21 rather than 20 like most per-model arrays. It is passed to Hydrosize together with
    ''' Pctvrint.
    ''' </summary>
    Public Rint(21) As Single
    Public Pctvrint(21) As Single
    Public Rintens(20) As Single
    Public Pvint(20) As Single
    Public LowFlow(20) As Single
    Public HeightGrade(20) As Single
    Public Oarea(20) As Single
    Public Outh(20) As Single
    Public Pretreath(20) As Single
    Public OSDiam(25) As Single
    Public OSPCT(25) As Single
    Public OSGPS(25) As Single
    Public SDiam(25) As Single
    Public SPCT(25) As Single
    Public SGPS(25) As Single
    Public StorQ(20) As Single 'Online Storage Flow rate
    Public StorV(20) As Single 'Online Storage Volume
    ''' <summary>
    ''' Index 2 mirrors Area in the active units. Units converts indexes 1 and 7 to 10 as lengths
    ''' and depths, while indexes 4 to 6 and 11 to 12 keep their values across unit changes.
    ''' </summary>
    Public WatershedVars(12) As Single 'watershed variables
    Public EvaporationRates(12) As Single
    ''' <summary>
    ''' Indexes 1 and 3 are loading factors that TSSdef sets and Units rescales. Index 2 is fixed at
    ''' 0.5.
    ''' </summary>
    Public Qfact(4) As Single 'Factors for flowlength based areas
    Public Seddep(20) As Single
    Public Intvar(20) As Integer 'Integer CMF variables
    Public Realvar(20) As Single 'Real (float) Variables
    Public QfactA(2) As Single 'Flowrate based area calculations parameters
    Public QfactC(2) As Single
    Public Stddep(20) As Single 'Standard depth of tank
    Public Stdfloat(20) As Single 'Storage volume for standard floatables
    Public StandardHeightGrade(20) As Single
    Public Stdbaf(20) As Single 'Standard baffle height
    Public Stdpre(20) As Single 'Standard pretreatment sump depth
    Public HDweir(20) As Single
    Public HDhdloss(20) As Single
    ''' <summary>
    ''' Up to 1000 rows of 15 string fields. Nothing in this module fills it.
    ''' </summary>
    Public Rain(1000, 15) As String
    Public m_PanStartPoint As New Point
    Public DrawRectangle As Boolean = False
    Public PercPct(20) As Single
    ''' <summary>
    ''' Only the HD branch of Baffledef fills slots 1 to 8 here.
    ''' </summary>
    Public HoodA(10) As Single 'Hood area (ft2)
    Public Maxpipe(10) As Integer 'Max diamter of pipe (inch)
    ''' <summary>
    ''' Only the HD branch of Baffledef fills this array.
    ''' </summary>
    Public MaxHeadFlow(10) As Single
    Public Flag(10) As String

    <STAThread()>
    Public Sub Main()
        ' Routes unhandled exceptions from any thread and from the UI thread to handlers that show
        ' a stack trace and close the application.
        AddHandler AppDomain.CurrentDomain.UnhandledException, AddressOf MYExnHandler
        AddHandler Application.ThreadException, AddressOf MYThreadHandler
        ' Version and Appyear feed into Title1 and Title2 further down.
        Version = " 5.8"
        Appyear = "2023"
        Apppath = Application.StartupPath
        Ireg = 0
        Dim I As Integer
        Dim SplashForm As Splash
        Dim MainForm As Ixralia
        Dim RegisterForm As register
        Dim MenuForm As Menu1
        ' Always true here because Ireg was just set to 0, so the licensing object is always
        ' built.
        If Ireg = 0 Then
            ' License configuration: the key is stored in the hydro.lic file in the program
            ' folder, with no machine lock and no trial mode. Init must run before the Acquire and
            ' Register calls made later in Main.
            Hydrolock = New ActiveLock3_6NET.Globals().NewInstance()
            Hydrolock.KeyStoreType = ActiveLock3_6NET.IActiveLock.LicStoreType.alsFile
            Hydrolock.KeyStorePath = Apppath & "\hydro.lic"
            ActivelockEventSink = Hydrolock.EventNotifier
            Hydrolock.SoftwareName = "Spitfire"
            Hydrolock.SoftwareVersion = "4.0"
            Hydrolock.SoftwareCode = "RSA1024<RSAKeyValue><Modulus>YOUR_PUBLIC_KEY_MODULUS</Modulus><Exponent>AQAB</Exponent></RSAKeyValue>"
            Hydrolock.LockType = ActiveLock3_6NET.IActiveLock.ALLockTypes.lockNone
            Hydrolock.TrialType = ActiveLock3_6NET.IActiveLock.ALTrialTypes.trialNone
            Hydrolock.SoftwarePassword = "YOUR_SOFTWARE_PASSWORD"
            Hydrolock.Init("", "")
        End If
        ' Session defaults: English units with stored values also English (Metric and LMetric are
        ' 0), 68° temperature, no pipe data, and zeroed trench and filter inputs. These must be
        ' set before the *def calls, which read Metric, Product, Preoil, Dinpipe and Lconv.
        iwn = 12
        Inf = 0
        LMetric = 0
        Elev = 0
        Product = "HS"
        Preoil = 1
        Lconv = 1
        Metric = 0
        Dinpipe = 0
        PSlope = 0
        Pcurve = 2
        Bypass = 99999
        Temp = 68
        Numps = 0
        TrenchL = 0
        TrenchW = 0
        TrenchD = 0
        TrenchN = 0
        TrenchNA = 0
        FiltVPct = 0
        FiltTPct = 0
        Perfp = 0
        Perfd = 0
        PercQA = 0
        FiltQ = 0
        NPercAA = 1
        Perfd = 0
        Perfp = 0
        ' Order is required. Modeldef sets Nmodel and diam, and Baffledef then uses both for tank
        ' areas, volumes and the per-model loops.
        Stordef()
        TSSdef()
        Sitedef()
        Modeldef()
        Baffledef()
        IPeclet = 1
        Ifines = 0
        RecSize = 0
        HDBypass = True
        ' Defaults for the removal target and the cartridge flow, with solids removal also
        ' computed at the regulatory flow (TSSreq = 1).
        CartQ = 12.5
        TSSCrit = 80
        TSSreq = 1
        Title1 = "Ixralia Sizing Program V." & Version
        Title2 = "Copyright Ixralia, LLC, " & Appyear
        SplashForm = New Splash()
        MainForm = New Ixralia()
        RegisterForm = New register()
        MenuForm = New Menu1()
        SplashForm.Text = "Ixralia, LLC"
        SplashForm.Show()
        ' Repaints the splash form 1000 times so it stays visible briefly before being disposed.
        For I = 1 To 1000
            SplashForm.Refresh()
        Next
        SplashForm.Dispose()
        ' Registration loop: Acquire raises an error when no valid license is found. The handler
        ' tells the user, shows the register form, passes the entered code to Register, and jumps
        ' back to try Acquire again. Control reaches label 2000 only after Acquire succeeds.
        If Ireg <> 1 Then
            On Error GoTo RegisterError
1000:
            Hydrolock.Acquire("", "", "", "", "", "", "", "", "", "", "", "")
            GoTo 2000
RegisterError:
            MessageBox.Show("This Program must be registered before you can use it", "Unregistered Software")
            RegisterForm.ShowDialog()
            Hydrolock.Register(reglock, "")
            GoTo 1000
        End If
2000:
        ' The menu dialog runs first and then the main form, both modal. An error raised while
        ' either is shown is displayed with its description before the application exits.
        On Error GoTo 3000
        MenuForm.ShowDialog()
        MainForm.ShowDialog()
        GoTo 4000
3000:
        MessageBox.Show(Err.Description, "Application Error")
4000:
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Sets Nmodel to 8, names each model slot as the product code plus a nominal size, and sets
    ''' each slot's diameter from that size. Slots whose name is "Custom" keep their name, and their
    ''' stored diameter is rescaled instead. The HF product collapses to a single model. Units calls
    ''' this before converting, so names and diameters follow the chosen unit system.
    ''' </summary>
    Public Sub Modeldef()
        Nmodel = 8
        ' HG sizes run 4, 5, 6, 7, 8, 9, 10, 12. Every other product runs 3, 4, 5, 6, 7, 8, 10,
        ' 12. The number in the name is the nominal diameter that is used again below.
        If Product = "HG" Then
            If Model1 <> "Custom" Then
                Model(1) = Product & " 4"
            End If
            If Model2 <> "Custom" Then
                Model(2) = Product & " 5"
            End If
            If Model3 <> "Custom" Then
                Model(3) = Product & " 6"
            End If
            If Model4 <> "Custom" Then
                Model(4) = Product & " 7"
            End If
            If Model5 <> "Custom" Then
                Model(5) = Product & " 8"
            End If
            If Model6 <> "Custom" Then
                Model(6) = Product & " 9"
            End If
            If Model7 <> "Custom" Then
                Model(7) = Product & " 10"
            End If
            If Model8 <> "Custom" Then
                Model(8) = Product & " 12"
            End If
        Else
            If Model1 <> "Custom" Then
                Model(1) = Product & " 3"
            End If
            If Model2 <> "Custom" Then
                Model(2) = Product & " 4"
            End If
            If Model3 <> "Custom" Then
                Model(3) = Product & " 5"
            End If
            If Model4 <> "Custom" Then
                Model(4) = Product & " 6"
            End If
            If Model5 <> "Custom" Then
                Model(5) = Product & " 7"
            End If
            If Model6 <> "Custom" Then
                Model(6) = Product & " 8"
            End If
            If Model7 <> "Custom" Then
                Model(7) = Product & " 10"
            End If
            If Model8 <> "Custom" Then
                Model(8) = Product & " 12"
            End If
        End If
        ' StdConv turns nominal feet into the chosen system: 0.3048 for metric. CustConv rescales
        ' a custom diameter only when the stored values are in the other system. For example,
        ' Metric=1 with LMetric=0 gives ×0.3048, and Metric=0 with LMetric=1 gives ×3.281.
        Dim StdConv, CustConv As Single
        ' In metric, HG slot 6 and HS/HD slot 1 are renamed "Unavailable". In English units, only
        ' HG slot 6 is renamed. Their diameters are still set below.
        If Metric = 1 Then
            If Product = "HG" Then
                Model(6) = "Unavailable"
            End If
            If Product = "HS" Or Product = "HD" Then
                Model(1) = "Unavailable"
            End If
            StdConv = 0.3048
            If LMetric = 1 Then
                CustConv = 1
            Else
                CustConv = 0.3048
            End If
        Else
            If Product = "HG" Then
                Model(6) = "Unavailable"
            End If
            StdConv = 1
            If LMetric = 0 Then
                CustConv = 1
            Else
                CustConv = 3.281
            End If
        End If
        ' Copies the names back so the Custom checks below see the final names, including any
        ' "Unavailable" override.
        Model1 = Model(1)
        Model2 = Model(2)
        Model3 = Model(3)
        Model4 = Model(4)
        Model5 = Model(5)
        Model6 = Model(6)
        Model7 = Model(7)
        Model8 = Model(8)
        ' Standard slots take the nominal size times StdConv. For example, HG slot 1 in metric
        ' gives 4 × 0.3048 = 1.219 m. Custom slots scale their existing diameter by CustConv.
        If Product = "HG" Then
            If Model1 <> "Custom" Then
                diam(1) = 4 * StdConv
            Else
                diam(1) = diam(1) * CustConv
            End If
            If Model2 <> "Custom" Then
                diam(2) = 5 * StdConv
            Else
                diam(2) = diam(2) * CustConv
            End If
            If Model3 <> "Custom" Then
                diam(3) = 6 * StdConv
            Else
                diam(3) = diam(3) * CustConv
            End If
            If Model4 <> "Custom" Then
                diam(4) = 7 * StdConv
            Else
                diam(4) = diam(4) * CustConv
            End If
            If Model5 <> "Custom" Then
                diam(5) = 8 * StdConv
            Else
                diam(5) = diam(5) * CustConv
            End If
            If Model6 <> "Custom" Then
                diam(6) = 9 * StdConv
            Else
                diam(6) = diam(6) * CustConv
            End If
            If Model7 <> "Custom" Then
                diam(7) = 10 * StdConv
            Else
                diam(7) = diam(7) * CustConv
            End If
            If Model8 <> "Custom" Then
                diam(8) = 12 * StdConv
            Else
                diam(8) = diam(8) * CustConv
            End If
        Else
            If Model1 <> "Custom" Then
                diam(1) = 3 * StdConv
            Else
                diam(1) = diam(1) * CustConv
            End If
            If Model2 <> "Custom" Then
                diam(2) = 4 * StdConv
            Else
                diam(2) = diam(2) * CustConv
            End If
            If Model3 <> "Custom" Then
                diam(3) = 5 * StdConv
            Else
                diam(3) = diam(3) * CustConv
            End If
            If Model4 <> "Custom" Then
                diam(4) = 6 * StdConv
            Else
                diam(4) = diam(4) * CustConv
            End If
            If Model5 <> "Custom" Then
                diam(5) = 7 * StdConv
            Else
                diam(5) = diam(5) * CustConv
            End If
            If Model6 <> "Custom" Then
                diam(6) = 8 * StdConv
            Else
                diam(6) = diam(6) * CustConv
            End If
            If Model7 <> "Custom" Then
                diam(7) = 10 * StdConv
            Else
                diam(7) = diam(7) * CustConv
            End If
            If Model8 <> "Custom" Then
                diam(8) = 12 * StdConv
            Else
                diam(8) = diam(8) * CustConv
            End If
        End If
        ' HF is a single 2-unit-diameter filter model. With NCart > 0 the name shows the cartridge
        ' count through Format "###", so NCart = 4 gives "HF 4". Otherwise the name is
        ' "HydroFilter".
        If Product = "HF" Then
            Nmodel = 1
            diam(1) = 2 * StdConv
            Model(1) = "HydroFilter"
            If NCart > 0 Then
                Model(1) = "HF " & Format(NCart, "###")
            End If
            Model1 = Model(1)
        End If
    End Sub

    ''' <summary>
    ''' Loads the fixed per-model geometry tables for the current product, then derives tank area,
    ''' gallon volume and sediment volumes for slots 1 to Nmodel. It reads diam and Nmodel, so
    ''' Modeldef must run first. Table heights and widths are in inches and depths in feet, as Units
    ''' shows by scaling them by 25.4 and 0.3048.
    ''' </summary>
    Public Sub Baffledef()
        Select Case Product
            Case "HS"
                Bafflh(1) = 6
                Bafflh(2) = 8
                Bafflh(3) = 9
                Bafflh(4) = 10
                Bafflh(5) = 12
                Bafflh(6) = 14
                Bafflh(7) = 17
                Bafflh(8) = 20
                OutletBoxHeight(1) = 4
                OutletBoxHeight(2) = 5
                OutletBoxHeight(3) = 6
                OutletBoxHeight(4) = 7
                OutletBoxHeight(5) = 8
                OutletBoxHeight(6) = 9
                OutletBoxHeight(7) = 11
                OutletBoxHeight(8) = 13
                OutletBoxWidth(1) = 5
                OutletBoxWidth(2) = 6.5
                OutletBoxWidth(3) = 8
                OutletBoxWidth(4) = 9.5
                OutletBoxWidth(5) = 11
                OutletBoxWidth(6) = 12.5
                OutletBoxWidth(7) = 15.5
                OutletBoxWidth(8) = 18.5
                Drop(1) = 1
                Drop(2) = 1
                Drop(3) = 1
                Drop(4) = 2
                Drop(5) = 2
                Drop(6) = 2
                Drop(7) = 3
                Drop(8) = 3
                DTanki(1) = 3.5
                DTanki(2) = 4
                DTanki(3) = 5
                DTanki(4) = 6
                DTanki(5) = 6.5
                DTanki(6) = 7
                DTanki(7) = 9
                DTanki(8) = 11
                Pretreath(1) = 10
                Pretreath(2) = 12
                Pretreath(3) = 13
                Pretreath(4) = 15
                Pretreath(5) = 17
                Pretreath(6) = 20
                Pretreath(7) = 24
                Pretreath(8) = 28
                Outh(1) = 3
                Outh(2) = 4
                Outh(3) = 5
                Outh(4) = 6
                Outh(5) = 7
                Outh(6) = 8
                Outh(7) = 10
                Outh(8) = 12
                Maxpipe(1) = 18
                Maxpipe(2) = 24
                Maxpipe(3) = 30
                Maxpipe(4) = 36
                Maxpipe(5) = 42
                Maxpipe(6) = 48
                Maxpipe(7) = 60
                Maxpipe(8) = 72
                ' Cylinder volume per model. For slot 1 with diam 3 ft, depth 3.5 ft and Lconv 1:
                ' 3.1416 × 1.5² × 3.5 ≈ 24.74 ft3. The whole volume goes to the first tank, so
                ' TankVolumeSecond comes out zero.
                For icnt = 1 To Nmodel
                    TankVolumes(icnt) = 3.1416 * (diam(icnt) / 2) ^ 2 * (DTanki(icnt) / Lconv)
                    TankVolumeFirst(icnt) = TankVolumes(icnt)
                    TankVolumeSecond(icnt) = TankVolumes(icnt) - TankVolumeFirst(icnt)
                    HeightGrade(icnt) = 3
                Next
                ' Preoil = 1 gives the larger floatables volumes and a sediment depth in feet from
                ' inches/12. Otherwise the floatables volumes are smaller and 75% of the
                ' pretreatment sump depth is added. For slot 1 that is 26/12 + 10/12 × 0.75 ≈ 2.79
                ' ft.
                If Preoil = 1 Then
                    Floatvol(1) = 40
                    Floatvol(2) = 95
                    Floatvol(3) = 165
                    Floatvol(4) = 270
                    Floatvol(5) = 410
                    Floatvol(6) = 615
                    Floatvol(7) = 1130
                    Floatvol(8) = 1875
                    Seddep(1) = 26 / 12
                    Seddep(2) = 29 / 12
                    Seddep(3) = 39 / 12
                    Seddep(4) = 48 / 12
                    Seddep(5) = 51 / 12
                    Seddep(6) = 53 / 12
                    Seddep(7) = 71 / 12
                    Seddep(8) = 89 / 12
                Else
                    Floatvol(1) = 20
                    Floatvol(2) = 50
                    Floatvol(3) = 85
                    Floatvol(4) = 140
                    Floatvol(5) = 210
                    Floatvol(6) = 305
                    Floatvol(7) = 550
                    Floatvol(8) = 895
                    Seddep(1) = 26 / 12 + Pretreath(1) / 12.0 * 0.75
                    Seddep(2) = 29 / 12 + Pretreath(2) / 12.0 * 0.75
                    Seddep(3) = 39 / 12 + Pretreath(3) / 12.0 * 0.75
                    Seddep(4) = 48 / 12 + Pretreath(4) / 12.0 * 0.75
                    Seddep(5) = 51 / 12 + Pretreath(5) / 12.0 * 0.75
                    Seddep(6) = 53 / 12 + Pretreath(6) / 12.0 * 0.75
                    Seddep(7) = 71 / 12 + Pretreath(7) / 12.0 * 0.75
                    Seddep(8) = 89 / 12 + Pretreath(8) / 12.0 * 0.75
                End If
                ' Outlet open area in ft2: twice the box face plus a per-size constant, divided by
                ' 144. For slot 1: (4 × 5 × 2 + 12) / 144 = 52/144 ≈ 0.361.
                Oarea(1) = (OutletBoxHeight(1) * OutletBoxWidth(1) * 2 + 12) / 144
                Oarea(2) = (OutletBoxHeight(2) * OutletBoxWidth(2) * 2 + 12) / 144
                Oarea(3) = (OutletBoxHeight(3) * OutletBoxWidth(3) * 2 + 27) / 144
                Oarea(4) = (OutletBoxHeight(4) * OutletBoxWidth(4) * 2 + 48) / 144
                Oarea(5) = (OutletBoxHeight(5) * OutletBoxWidth(5) * 2 + 75) / 144
                Oarea(6) = (OutletBoxHeight(6) * OutletBoxWidth(6) * 2 + 108) / 144
                Oarea(7) = (OutletBoxHeight(7) * OutletBoxWidth(7) * 2 + 192) / 144
                Oarea(8) = (OutletBoxHeight(8) * OutletBoxWidth(8) * 2 + 300) / 144
            Case "HG"
                OutletBoxHeight(1) = 12
                OutletBoxHeight(2) = 14
                OutletBoxHeight(3) = 17
                OutletBoxHeight(4) = 20
                OutletBoxHeight(5) = 23
                OutletBoxHeight(6) = 27
                OutletBoxHeight(7) = 31
                OutletBoxHeight(8) = 36
                Bafflh(1) = 8
                Bafflh(2) = 9
                Bafflh(3) = 10
                Bafflh(4) = 11
                Bafflh(5) = 12
                Bafflh(6) = 13
                Bafflh(7) = 14
                Bafflh(8) = 16
                Drop(1) = 1
                Drop(2) = 1
                Drop(3) = 1
                Drop(4) = 2
                Drop(5) = 2
                Drop(6) = 2
                Drop(7) = 3
                Drop(8) = 3
                DTanki(1) = 5
                DTanki(2) = 5.5
                DTanki(3) = 6
                DTanki(4) = 6.5
                DTanki(5) = 7
                DTanki(6) = 8
                DTanki(7) = 9
                DTanki(8) = 11
                ' HG outlet width is derived from tank depth in inches minus a per-size margin.
                ' For slot 1: 5 × 12 − 32 = 28.
                OutletBoxWidth(1) = DTanki(1) * 12 - 32
                OutletBoxWidth(2) = DTanki(2) * 12 - 40
                OutletBoxWidth(3) = DTanki(3) * 12 - 48
                OutletBoxWidth(4) = DTanki(4) * 12 - 56
                OutletBoxWidth(5) = DTanki(5) * 12 - 64
                OutletBoxWidth(6) = DTanki(6) * 12 - 72
                OutletBoxWidth(7) = DTanki(7) * 12 - 80
                OutletBoxWidth(8) = DTanki(8) * 12 - 96
                HeightGrade(1) = 12
                HeightGrade(2) = 14
                HeightGrade(3) = 16
                HeightGrade(4) = 18
                HeightGrade(5) = 20
                HeightGrade(6) = 23
                HeightGrade(7) = 25
                HeightGrade(8) = 32
                Floatvol(1) = 75
                Floatvol(2) = 135
                Floatvol(3) = 215
                Floatvol(4) = 330
                Floatvol(5) = 480
                Floatvol(6) = 710
                Floatvol(7) = 950
                Floatvol(8) = 1755
                Seddep(1) = 3
                Seddep(2) = 3.1666667
                Seddep(3) = 3.25
                Seddep(4) = 3.3333333
                Seddep(5) = 3.4166667
                Seddep(6) = 3.8333333
                Seddep(7) = 4.3333335
                Seddep(8) = 5.3333335
                Pretreath(1) = 0
                Pretreath(2) = 0
                Pretreath(3) = 0
                Pretreath(4) = 0
                Pretreath(5) = 0
                Pretreath(6) = 0
                Pretreath(7) = 0
                Pretreath(8) = 0
                Maxpipe(1) = 21
                Maxpipe(2) = 24
                Maxpipe(3) = 33
                Maxpipe(4) = 39
                Maxpipe(5) = 42
                Maxpipe(6) = 48
                Maxpipe(7) = 54
                Maxpipe(8) = 66
            Case "HD"
                ' Nmodel is forced to 8 here even though Modeldef already set it.
                Nmodel = 8
                DTanki(1) = 4
                DTanki(2) = 4.5
                DTanki(3) = 5.5
                DTanki(4) = 6.5
                DTanki(5) = 7.5
                DTanki(6) = 8.5
                DTanki(7) = 10.5
                DTanki(8) = 12.5
                Seddep(1) = 2.375
                Seddep(2) = 2.5
                Seddep(3) = 3.0833333
                Seddep(4) = 3.6666667
                Seddep(5) = 4.25
                Seddep(6) = 4.75
                Seddep(7) = 5.8333335
                Seddep(8) = 6.9166665
                HDweir(1) = 1.5
                HDweir(2) = 2
                HDweir(3) = 2.5
                HDweir(4) = 3
                HDweir(5) = 3.5
                HDweir(6) = 4
                HDweir(7) = 5
                HDweir(8) = 6
                HoodA(1) = 1.8472222
                HoodA(2) = 3.1666667
                HoodA(3) = 5
                HoodA(4) = 7
                HoodA(5) = 9.625
                HoodA(6) = 12.666667
                HoodA(7) = 19.583334
                HoodA(8) = 28
                Drop(1) = 1
                Drop(2) = 1
                Drop(3) = 1
                Drop(4) = 1
                Drop(5) = 1
                Drop(6) = 1
                Drop(7) = 1
                Drop(8) = 1
                ' With a known inlet pipe (Dinpipe > 1), every HD baffle height becomes pipe
                ' diameter plus 6. In English units a 24-inch pipe gives 30. In metric the
                ' diameter is taken as mm/25 first, so 600 mm gives 30. Without pipe data the
                ' fixed table is used.
                If Dinpipe > 1 Then
                    For icnt = 1 To Nmodel
                        If Metric = 0 Then
                            Bafflh(icnt) = Dinpipe + 6
                        Else
                            Bafflh(icnt) = Dinpipe / 25.0 + 6.0
                        End If
                    Next
                Else
                    Bafflh(1) = 15
                    Bafflh(2) = 18
                    Bafflh(3) = 21
                    Bafflh(4) = 27
                    Bafflh(5) = 33
                    Bafflh(6) = 39
                    Bafflh(7) = 45
                    Bafflh(8) = 51
                End If
                HeightGrade(1) = 10
                HeightGrade(2) = 12
                HeightGrade(3) = 14
                HeightGrade(4) = 16
                HeightGrade(5) = 18
                HeightGrade(6) = 21
                HeightGrade(7) = 26
                HeightGrade(8) = 31
                Oarea(1) = 0.8671875
                Oarea(2) = 1.5095487
                Oarea(3) = 2.407118
                Oarea(4) = 3.389757
                Oarea(5) = 4.68316
                Oarea(6) = 6.184896
                Oarea(7) = 9.6067705
                Oarea(8) = 13.7786455
                Outh(1) = 0.5625
                Outh(2) = 0.7708333
                Outh(3) = 0.9791667
                Outh(4) = 1.1458334
                Outh(5) = 1.3541666
                Outh(6) = 1.5625
                Outh(7) = 1.9375
                Outh(8) = 2.3125
                Floatvol(1) = 30
                Floatvol(2) = 70
                Floatvol(3) = 125
                Floatvol(4) = 210
                Floatvol(5) = 320
                Floatvol(6) = 490
                Floatvol(7) = 955
                Floatvol(8) = 1640
                Pretreath(1) = 0
                Pretreath(2) = 0
                Pretreath(3) = 0
                Pretreath(4) = 0
                Pretreath(5) = 0
                Pretreath(6) = 0
                Pretreath(7) = 0
                Pretreath(8) = 0
                OutletBoxWidth(1) = 9.5
                OutletBoxWidth(2) = 12
                OutletBoxWidth(3) = 15
                OutletBoxWidth(4) = 18
                OutletBoxWidth(5) = 21
                OutletBoxWidth(6) = 24
                OutletBoxWidth(7) = 30
                OutletBoxWidth(8) = 36
                Maxpipe(1) = 18
                Maxpipe(2) = 21
                Maxpipe(3) = 27
                Maxpipe(4) = 33
                Maxpipe(5) = 39
                Maxpipe(6) = 42
                Maxpipe(7) = 54
                Maxpipe(8) = 66
                MaxHeadFlow(1) = 3.2
                MaxHeadFlow(2) = 6.3
                MaxHeadFlow(3) = 11.3
                MaxHeadFlow(4) = 17
                MaxHeadFlow(5) = 25.4
                MaxHeadFlow(6) = 35.6
                MaxHeadFlow(7) = 61.7
                MaxHeadFlow(8) = 96.2
            ' HF has one model with a 1 ft depth and no sediment or floatables storage. Its other
            ' arrays keep whatever values they already held.
            Case "HF"
                Nmodel = 1
                DTanki(1) = 1
                Seddep(1) = 0
                Floatvol(1) = 0
        End Select
        ' Derives the standard copies of the tables plus area and volume for each model. Stddep is
        ' the depth in inches. Sedmax is the sediment depth in metres in both unit systems. Totvol
        ' in English units is ft2 × ft × 7.4805 gal/ft3; for HS slot 1 that is 7.0686 × 3.5 ×
        ' 7.4805 ≈ 185 gal.
        For icnt = 1 To Nmodel
            Stddep(icnt) = DTanki(icnt) * 12
            Stdfloat(icnt) = Floatvol(icnt)
            StandardHeightGrade(icnt) = HeightGrade(icnt)
            Stdbaf(icnt) = Bafflh(icnt)
            Stdpre(icnt) = Pretreath(icnt)
            Atank(icnt) = 3.14159 * (diam(icnt) / 2) ^ 2
            Sedmax(icnt) = Seddep(icnt) * 0.3048
            If Metric = 0 Then
                Totvol(icnt) = Atank(icnt) * DTanki(icnt) * 7.4805
                Sedvol(icnt) = Atank(icnt) * Seddep(icnt)
            Else
                Totvol(icnt) = Atank(icnt) * DTanki(icnt) / Lconv
                Sedvol(icnt) = Atank(icnt) * Seddep(icnt) / Lconv
            End If
        Next
    End Sub

    ''' <summary>
    ''' Sets the solids build-up, wash-off, sweeping and erosion defaults. Loading factors and the
    ''' wash-off coefficient take metric values when Metric = 1.
    ''' </summary>
    Public Sub TSSdef()
        defcurb = 1
        LoadMethod = 1
        Kalc = 2
        Kwash = 0
        Reffdd = 0.3
        Klnbgn = 120
        Klnend = 270
        Clfreq = 30
        AverageSweep = 0.3
        Iros = 0
        Irosad = 0
        ' English loading factors are 25 and 60. The metric factors equal these times
        ' 2.471/2.2046, so 25 becomes about 28.02. QfactC is QfactA divided by 0.4 in the metric
        ' branch.
        If Metric = 0 Then
            Qfact(1) = 25
            Qfact(3) = 60
            QfactA(1) = 25
            QfactA(2) = 60
            QfactC(1) = 2.9940119
            QfactC(2) = 7.185629
            Rcoef = 3
        Else
            Qfact(1) = 28.020956
            Qfact(3) = 67.2503
            QfactA(1) = Qfact(1)
            QfactA(2) = Qfact(3)
            QfactC(1) = Qfact(1) / 0.4
            QfactC(2) = Qfact(3) / 0.4
            Rcoef = 3 / 25.4 ^ Washpo
        End If
        ' Set after the unit branch and the same in both systems.
        Qfact(2) = 0.5
        Washpo = 1.1
        Soilf = 0.24
        Cropmf = 0.4
        Contpf = 0.75
    End Sub

    ''' <summary>
    ''' Sets site defaults: monthly evaporation, slope, base flow, watershed parameters 4 to 12, the
    ''' maintenance intensity, allowable headloss and the pipe roughness.
    ''' </summary>
    Public Sub Sitedef()
        ' Months 1 to 3 and 11 to 12 get 0. Months 6 to 8 get 0.15, and the other months from 4 to
        ' 10 get 0.1.
        For icnt = 1 To 12
            If icnt > 3 And icnt < 11 Then
                If icnt > 5 And icnt < 9 Then
                    EvaporationRates(icnt) = 0.15
                Else
                    EvaporationRates(icnt) = 0.1
                End If
            Else
                EvaporationRates(icnt) = 0
            End If
        Next
        Slope = 2
        Bflow = 0
        ' WatershedVars 1 to 3 are not set here. Units keeps WatershedVars(2) equal to Area.
        WatershedVars(4) = 0.02
        WatershedVars(5) = 0.015
        WatershedVars(6) = 0.25
        WatershedVars(7) = 0.02
        WatershedVars(8) = 0.2
        WatershedVars(9) = 2.5
        WatershedVars(10) = 0.4
        WatershedVars(11) = 0.00055
        WatershedVars(12) = 0.01
        Imaint = 12
        HLAllow = 12
        defwid = 1
        pipen = 0.013
    End Sub

    ''' <summary>
    ''' Starts with one storage entry of zero flow and zero volume. Units rescales StorQ and StorV
    ''' only when Nstor &gt; 1, so this default entry is never converted.
    ''' </summary>
    Public Sub Stordef()
        Nstor = 1
        StorV(1) = 0
        StorQ(1) = 0
    End Sub

    ''' <summary>
    ''' Switches every unit label to the system in Metric and, if the stored numbers are in the
    ''' other system (LMetric), converts them. Modeldef runs first so model names and diameters are
    ''' rebuilt for the target system, using LMetric to rescale custom diameters. LMetric is then
    ''' set to match, so calling this again without changing Metric leaves values untouched.
    ''' </summary>
    Public Sub Units()
        defwid = 1
        Modeldef()
        If Metric = 0 Then
            Depunit = " (in)"
            Intunit = " (in/hr)"
            Areunit = " (ac)"
            Velunit = " (ft/s)"
            Storunit = " (ft3)"
            Flowunit = " (ft3/s)"
            Widunit = " (ft)"
            Curbunit = " (100ft)"
            Vapunit = " (in/day)"
            Gallunit = " (gal)"
            Tempunit = " (F)"
            Lconv = 1
            ' Loading labels exist only for LoadMethod 1 (per area) and 0 (per curb length). Any
            ' other value leaves Loadunit unchanged.
            If LoadMethod = 1 Then
                Loadunit = " (lb/ac)"
            ElseIf LoadMethod = 0 Then
                Loadunit = " (lb/100ft)"
            End If
            ' Metric to English conversion, run only when the stored values are metric. Dinpipe
            ' uses 25 mm per inch, so 600 mm becomes 24 in. Area uses 2.471 ac/ha, and flows use
            ' 35.31467 ft3 per m3.
            If LMetric = 1 Then
                Dinpipe /= 25
                Area = Area * 2.471
                Bypass = Bypass * 35.31467
                Bflow = Bflow * 35.31467
                QPeak = QPeak * 35.31467
                WatershedVars(2) = Area
                WatershedVars(1) = WatershedVars(1) / 0.3048
                WatershedVars(7) = WatershedVars(7) / 25.4
                WatershedVars(8) = WatershedVars(8) / 25.4
                WatershedVars(9) = WatershedVars(9) / 25.4
                WatershedVars(10) = WatershedVars(10) / 25.4
                Elev = Elev / 0.3048
                Gqlen = Gqlen * 32.808
                QfactA(1) = QfactA(1) * 2.2046 / 2.471
                QfactA(2) = QfactA(2) * 2.2046 / 2.471
                QfactC(1) = QfactC(1) * 2.2046 / 32.808
                QfactC(2) = QfactC(2) * 2.2046 / 32.808
                ' Celsius to Fahrenheit: 20 °C gives 20 × 9/5 + 32 = 68 °F.
                Temp = Temp * 9 / 5 + 32
                If LoadMethod = 1 Then
                    Qfact(1) = Qfact(1) * 2.2046 / 2.471
                    Qfact(3) = Qfact(3) * 2.2046 / 2.471
                ElseIf LoadMethod = 0 Then
                    Qfact(1) = Qfact(1) * 2.2046 / 32.808
                    Qfact(3) = Qfact(3) * 2.2046 / 32.808
                End If
                ' The wash-off coefficient is scaled by the rainfall-depth factor (25.4) or the
                ' runoff-volume factor (35.314), raised to the wash-off exponent Washpo, depending
                ' on Kwash.
                If Kwash = 0 Then
                    Rcoef = Rcoef * 25.4 ^ Washpo
                Else
                    Rcoef = Rcoef / 35.314 ^ Washpo
                End If
                Erodar = Erodar * 2.471
                Erlen = Erlen / 0.3048
                For icnt = 1 To 12
                    EvaporationRates(icnt) = EvaporationRates(icnt) / 25.4
                Next
                If Nstor > 1 Then
                    For icnt = 1 To Nstor
                        StorQ(icnt) = StorQ(icnt) * 35.315
                        StorV(icnt) = StorV(icnt) * 35.315
                    Next
                End If
                ' Per-model tank data back to English units: depths from m to ft, volumes from m3
                ' to ft3, inch quantities from mm, and litres to gallons.
                For icnt = 1 To Nmodel
                    DTanki(icnt) = DTanki(icnt) / 0.3048
                    TankVolumes(icnt) = TankVolumes(icnt) * 35.315
                    TankVolumeFirst(icnt) = TankVolumeFirst(icnt) * 35.315
                    TankVolumeSecond(icnt) = TankVolumeSecond(icnt) * 35.315
                    Atank(icnt) = Atank(icnt) / 0.09290304
                    Bafflh(icnt) = Bafflh(icnt) / 25.4
                    Drop(icnt) = Drop(icnt) / 25.4
                    OutletBoxHeight(icnt) = OutletBoxHeight(icnt) / 25.4
                    OutletBoxWidth(icnt) = OutletBoxWidth(icnt) / 25.4
                    HeightGrade(icnt) = HeightGrade(icnt) / 25.4
                    Floatvol(icnt) = Floatvol(icnt) * 0.2642
                    Sedvol(icnt) = Sedvol(icnt) * 35.315
                    Totvol(icnt) = Totvol(icnt) * 264.2
                Next
                HLAllow = HLAllow / 25.4
                Intens = Intens / 25.4
            End If
            ' Records that stored values are now English, so the next call converts only if Metric
            ' has changed.
            LMetric = 0
        Else
            Depunit = " (mm)"
            Intunit = " (mm/hr)"
            Areunit = " (ha)"
            Velunit = " (m/s)"
            Storunit = " (m3)"
            Flowunit = " (m3/s)"
            Widunit = " (m)"
            Curbunit = " (km)"
            Vapunit = " (mm/day)"
            Gallunit = " (L)"
            Tempunit = " (C)"
            ' Metric length divisor used by Baffledef's volume formulas.
            Lconv = 3.28083
            If LoadMethod = 1 Then
                Loadunit = " (kg/ha)"
            ElseIf LoadMethod = 0 Then
                Loadunit = " (kg/km)"
            End If
            ' English to metric conversion, run only when the stored values are English. For
            ' example, 10 ac becomes 10/2.471 ≈ 4.05 ha, and a 24 in pipe becomes 600 mm.
            If LMetric = 0 Then
                Dinpipe *= 25
                Area = Area / 2.471
                Bypass = Bypass / 35.31467
                Bflow = Bflow / 35.31467
                QPeak = QPeak / 35.31467
                ' WatershedVars(2) is kept equal to Area in the active units.
                WatershedVars(2) = Area
                WatershedVars(1) = WatershedVars(1) * 0.3048
                WatershedVars(7) = WatershedVars(7) * 25.4
                WatershedVars(8) = WatershedVars(8) * 25.4
                WatershedVars(9) = WatershedVars(9) * 25.4
                WatershedVars(10) = WatershedVars(10) * 25.4
                Elev = Elev * 0.3048
                Gqlen = Gqlen / 32.808
                QfactA(1) = QfactA(1) * 2.471 / 2.2046
                QfactA(2) = QfactA(2) * 2.471 / 2.2046
                QfactC(1) = QfactC(1) * 32.808 / 2.2046
                QfactC(2) = QfactC(2) * 32.808 / 2.2046
                ' Fahrenheit to Celsius: the default 68 °F gives (68 − 32) × 5/9 = 20 °C.
                Temp = (Temp - 32) * 5 / 9
                If LoadMethod = 1 Then
                    Qfact(1) = Qfact(1) * 2.471 / 2.2046
                    Qfact(3) = Qfact(3) * 2.471 / 2.2046
                ElseIf LoadMethod = 0 Then
                    Qfact(1) = Qfact(1) * 32.808 / 2.2046
                    Qfact(3) = Qfact(3) * 32.808 / 2.2046
                End If
                If Kwash = 0 Then
                    Rcoef = Rcoef / 25.4 ^ Washpo
                Else
                    Rcoef = Rcoef * 35.314 ^ Washpo
                End If
                Erodar = Erodar / 2.471
                Erlen = Erlen * 0.3048
                For icnt = 1 To 12
                    EvaporationRates(icnt) = EvaporationRates(icnt) * 25.4
                Next
                ' Only multi-entry storage tables are converted, matching the metric to English
                ' branch.
                If Nstor > 1 Then
                    For icnt = 1 To Nstor
                        StorQ(icnt) = StorQ(icnt) / 35.315
                        StorV(icnt) = StorV(icnt) / 35.315
                    Next
                End If
                For icnt = 1 To Nmodel
                    DTanki(icnt) = DTanki(icnt) * 0.3048
                    TankVolumes(icnt) = TankVolumes(icnt) / 35.315
                    TankVolumeFirst(icnt) = TankVolumeFirst(icnt) / 35.315
                    TankVolumeSecond(icnt) = TankVolumeSecond(icnt) / 35.315
                    Atank(icnt) = Atank(icnt) * 0.09290304
                    Bafflh(icnt) = Bafflh(icnt) * 25.4
                    Drop(icnt) = Drop(icnt) * 25.4
                    OutletBoxHeight(icnt) = OutletBoxHeight(icnt) * 25.4
                    OutletBoxWidth(icnt) = OutletBoxWidth(icnt) * 25.4
                    HeightGrade(icnt) = HeightGrade(icnt) * 25.4
                    Floatvol(icnt) = Floatvol(icnt) / 0.2642
                    Sedvol(icnt) = Sedvol(icnt) / 35.315
                    Totvol(icnt) = Totvol(icnt) / 264.2
                Next
                HLAllow = HLAllow * 25.4
                Intens = Intens * 25.4
            End If
            ' Records that stored values are now metric.
            LMetric = 1
        End If
    End Sub

    ''' <summary>
    ''' Handles exceptions that no other code caught: shows the exception's stack trace with the
    ''' current Err description as the caption, then closes the application.
    ''' </summary>
    Public Sub MYExnHandler(ByVal sender As Object, ByVal e As UnhandledExceptionEventArgs)
        Dim EX As Exception = DirectCast(e.ExceptionObject, Exception)
        Dim Caption As String = Err.Description
        MessageBox.Show(EX.StackTrace, Caption)
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Handles exceptions raised on the UI thread: shows the stack trace with the Err description
    ''' as the caption, then exits.
    ''' </summary>
    Public Sub MYThreadHandler(ByVal sender As Object, ByVal e As ThreadExceptionEventArgs)
        Dim Caption As String = Err.Description
        MessageBox.Show(e.Exception.StackTrace, Caption)
        Application.Exit()
    End Sub
End Module
