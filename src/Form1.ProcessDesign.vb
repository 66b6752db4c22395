Option Strict Off
Option Explicit On

Imports System.IO

Partial Public Class Form1

    ''' <summary>
    ''' Reads the form, sizes the process, clarifiers, air and sludge, then writes the summary into
    ''' the workbook. Calculations run in strict sequence because several variables change units or
    ''' values part way through.
    ''' </summary>
    Private Sub btnDesign_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDesign.Click

        'ASSIGN INPUT DATA

        POP = Val(TxtPOP.Text) * 1000
        ' Val returns 0 for blank text and always reads a period as the decimal point. STREAMS and
        ' PEDWF are divisors below and must be non-zero.
        STREAMS = Val(txtStreams.Text)
        PEDWF = Val(txtPEDWF.Text)
        PWWFF = Val(txtPWWF.Text)
        PST = Val(txtPST.Text)
        PEBOD = Val(txtPEBOD.Text)
        ' Recycle entries are percentages added on top of the raw load; 10 becomes ×1.1 below.
        RBOD = Val(txtRBOD.Text) / 100
        PECOD = Val(txtPECOD.Text)
        RCOD = Val(txtRCOD.Text) / 100
        PESS = Val(txtPESS.Text)
        RSS = Val(txtRSS.Text) / 100
        PETKN = Val(txtPETKN.Text)
        RTKN = Val(txtRTKN.Text) / 100
        PETP = Val(txtPETP.Text)
        RTP = Val(txtRTP.Text) / 100
        MLSS = Val(txtMLSS.Text)
        MLSSI = MLSS
        ' A blank box and "0" both give EP = 0. The P branch tests the text, so blank means no
        ' chemical P removal and "0" means a 0 mg/l target.
        EP = Val(txtEP.Text)
        DSVI = Val(txtDSVI.Text)
        DifSub = Val(txtDifSub.Text)
        afactor = Val(Txtafactor.Text)
        MinTemp = Val(txtMinTemp.Text)
        MaxTemp = Val(txtMaxTemp.Text)


        'CALCULATE POLLUTANT DESIGN LOADS
        '--------------------------------
        ' substitute for interactive questions PM and BSTPST

        If PST > 1.5 Then PST = 1.5

        If PST > 0 Then ' determine pst removal rates
            ' These factors are the fraction passing the PST, not the fraction removed; 1 h gives
            ' 0.71, i.e. 29% BOD removal. PST was capped at 1.5 h so the factors never drop below
            ' 0.67 and 0.357.
            PSTBOD = (0.67 + (0.08 * (1.5 - PST)))
            PSTCOD = (0.67 + (0.08 * (1.5 - PST)))
            PSTSS = (0.357 + (0.143 * (1.5 - PST)))
            PSTTKN = (0.909)
            PSTTP = (0.89)
        End If

        ' A factor of 1 passes the full load, so no PST means no removal and no primary sludge.
        If PST = 0 Then ' as above for no pst 
            PSTBOD = 1
            PSTCOD = 1
            PSTSS = 1
            PSTTKN = 1
            PSTTP = 1
        End If

        ' determine primary effluent loads
        PEBOD = (PEBOD * (1 + RBOD)) * PSTBOD
        ' g/PE/d ÷ l/PE/d × 1000 gives mg/l; for example 60 g at 200 l gives 300 mg/l.
        IBOD = (PEBOD / PEDWF) * 1000

        PECOD = (PECOD * (1 + RCOD)) * PSTCOD

        PESS = (PESS * (1 + RSS)) * PSTSS

        ' determine INFLUENT NITROGEN AND PHOSPHORUS LOADS
        PETKN = (PETKN * (1 + RTKN)) * PSTTKN
        ITN = (PETKN / PEDWF) * 1000

        PETP = (PETP * (1 + RTP)) * PSTTP

        ' DETERMINE PRIMARY SLUDGE LOAD FROM PST
        PRIMS = PESS * (1 - PSTSS) / PSTSS   'residual solids g/PE/d 

        'calculate biomass production and P-precipitation if required
        '------------------------------------------------------------

        If cbAnaerSel.Checked = True Then
            ' P taken up per g BOD; the anaerobic selector raises uptake from 1% to 1.5%.
            BioPU = 0.015
        Else
            BioPU = 0.01
        End If

        'Calc p precipitation only if required


        If txtEP.Text <> "" Then

            ' P left for chemical removal in g/PE/d. EP (mg/l) × PEDWF (l/PE/d) / 1000 converts
            ' the effluent allowance to g/PE/d; for example 1.8 − 0.01 × 60 − 200 × 1 / 1000 =
            ' 1.0.
            ChemP = PETP - (BioPU * PEBOD) - (PEDWF * EP / 1000)

            MP = 0 ' no sludge or alkalinity charge unless a precipitant is ticked
            AlkP = 0

            ' If both Fe and Al are ticked, the Al block runs second and its AlkP and MP are the
            ' ones kept.
            If cbFe.Checked = True Then ' select precipitant (Fe)
                PEFeDose = 2.7 * ChemP ' precp agent dose (g Fe/m3)
                AlkP = (((3 * PEFeDose) - (1.5 * ChemP)) * 1000) / PEDWF ' alk charge from P-precipitation
                MP = 6.58
            End If

            If cbAl.Checked = True Then 'select precipitant (Al)
                PEAlDose = 1.31 * ChemP ' precp agent dose (g Al/m3)
                AlkP = (((5.5 * PEAlDose) - (1.5 * ChemP)) * 1000) / PEDWF ' alk charge from P-precipitation
                MP = 5.19
            End If

            MPrecip = MP * ChemP ' mass of sludge from  P-precipitation

        Else ' determine P effl if no P-removal specified

            ' Without a P target, effluent P is whatever biological uptake leaves, in mg/l.
            EP = ((PETP - (PEBOD * BioPU)) * 1000) / PEDWF
            MPrecip = 0
            AlkP = 0

        End If

        'DETERMINE PLANT WITH CAPACITY GREATER THAN 24,000 PE?
        ' CHECK THE DESIGN POP TO CALCULATE THE SLUDGE AGE
        '---------------------------------------------------

        PSize = PEBOD * POP / 1000

        ' CALCULATE SLUDGE AGE FROM RELEVANT EXPRESSION

        If rbNonNit.Checked Then

            ' PSize is the BOD load in kg/d. The middle band interpolates linearly, so at 6000 it
            ' gives 5 − 0.000208 × 4800 ≈ 4.0 and the steps join.
            Select Case PSize

                Case Is <= 1200
                    SAge = 5

                Case Is > 6000
                    SAge = 4

                Case Else
                    SAge = 5 - (0.000208 * (PSize - 1200))
            End Select
        End If

        If rbNit.Checked Then

            Select Case PSize

                Case Is <= 1200
                    SAge = 10

                Case Is > 6000
                    SAge = 8

                Case Else
                    ' At 6000 this gives 10 − 0.000416 × 4800 ≈ 8.0, meeting the upper case.
                    SAge = 10 - (0.000416 * (PSize - 1200))
            End Select
        End If

        If rbNRem.Checked Then ' Calc sludge age based on required effluent N level

            ' Effluent TN is entered at run time, not read from the form, and is taken as mg/l.
            ETN = InputBox("Enter effluent TN value as mg/l") ' get effluent req'd effluent N level
            If ETN = "" Then Exit Sub ' a cancelled or empty prompt leaves the workbook unwritten

            Select Case PSize

                Case Is <= 1200
                    SF = 1.8

                Case Is > 6000
                    SF = 1.45

                Case Else
                    ' At 6000 this gives 1.8 − 0.0000729 × 4800 = 1.45, meeting the upper case.
                    SF = 1.8 - (0.0000729 * (PSize - 1200))
            End Select

            ' calculate sludge age
            ASage = SF * 3.4 * (1.103 ^ (15 - MinTemp))
            ' N to denitrify in mg/l is influent TN less effluent TN less 5% of BOD taken into
            ' biomass; for example 50 − 10 − 0.05 × 300 = 25 mg/l, so NBODR = 25/300 ≈ 0.083.
            NDN = ITN - ETN - IBOD * 0.05
            NBODR = NDN / IBOD 'ratio of N denitrified to BOD in ml

            ' Empirical fit of anoxic fraction against NBODR; for example NBODR 0.15 gives 132 ×
            ' 0.15^2.95 ≈ 0.49, while 0.083 gives about 0.09 and is lifted to the 0.2 floor.
            AnoxVolR = 132 * (NBODR ^ (2.95)) ' new correlation fit for ratio of anaerobic to total volume

            ' Anoxic fraction is held to 0.2–0.5. Above 0.5 the user is warned but the design
            ' continues at 0.5. Total sludge age is the aerobic age scaled up, e.g. 8 d aerobic at
            ' 0.5 anoxic gives 16 d.
            If AnoxVolR < 0.2 Then AnoxVolR = 0.2

            If AnoxVolR > 0.5 Then
                AnoxVolR = 0.5
                MessageBox.Show("Insufficient BODc for required denitrification")
            End If


            ' calculate SRT
            SAge = (ASage / (1 - AnoxVolR))

        End If ' ***** end rbNrem*****


        ' effect of temperature
        FTemp = (1.072) ^ (MinTemp - 15)

        ' calculate AS yield
        ASYield = 0.75 + (0.6 * PESS) / PEBOD - (0.102 * SAge * FTemp) / (1 + 0.17 * SAge * FTemp)

        ' calculate reactor volumes (m3)
        ATPEVol = ((SAge * (ASYield * PEBOD + MPrecip)) / MLSS)

        ' total reactor volume (m3)
        ATTotVol = ATPEVol * POP

        ' no of streams ( 2 preferred)
        ATStrmVol = ATTotVol / STREAMS

        ' The reactor volume above used MLSS in mg/l (g/m3), so g/PE/d × d ÷ g/m3 gives m3/PE; for
        ' example 10 d × 60 ÷ 3000 = 0.2 m3/PE. MLSS is reassigned in kg/m3 further down, so this
        ' order must stay.
        SECS = ASYield * PEBOD + MPrecip


        ' Calculate process The ATV cannot be used with a biozone process
        '------------------------------------------------------------------

        'nitrifying processes ********************************************************************************************

        If rbNit.Checked Then
            'effluent N values
            PENIT = PETKN - (PEBOD * 0.05)
            ENO3 = PENIT * 1000 / PEDWF
            ENH3 = 0

            'alkalinity

            AlkDem = 7 * (ITN - 0.05 * IBOD) + AlkP ' demand

            ' Demand plus a 75 mg/l CaCO3 margin.
            AlkReq = AlkDem + 75 ' required ave conc: with 75 mg/l safety margin

        End If

        'nitrogen removal processes  ****************************************************************************************************

        If rbNRem.Checked Then

            'Effluent organic-N value
            ENorg = 2

            'Determine effluent NH3-N level

            ENH3 = 0

            'Effluent no3-n
            ENO3 = ETN - ENorg

            ' Nitrified N left as effluent nitrate and denitrified N, in g/PE/d, for the oxygen demand.
            PENIT = ENO3 * PEDWF / 1000
            PEDN = NDN * PEDWF / 1000

            'Assume RC & IRC  based on effluent no3 and denitrified N

            RC = NDN / ENO3

            ' Total recirculation is denitrified N over effluent nitrate, and one part of that is
            ' taken as return sludge; for example 25/8 = 3.125 gives IRC 2.125. ENO3 is ETN − 2,
            ' so ETN must exceed 2 mg/l.
            IRC = RC - 1

            'ALKALINITY calcs revised version with demand per mg denitrified N

            AlkDem = 7 * (ITN - 0.05 * IBOD) - 3.5 * NDN + AlkP

            ' Denitrification returns 3.5 mg alkalinity per mg N denitrified, credited in AlkDem.
            AlkReq = AlkDem + 75

        End If
        '******************* end nit-removal selection *******************************************************************************

        'non nitrifying process **********************************************************************************************************

        If rbNonNit.Checked Then

            ENH3 = (((PETKN - (PEBOD * 0.05)) * 1000) / PEDWF)

            ' step below as no removal
            PEALK = 0
            AlkDem = 0
            AlkReq = 0
            PEDN = 0
            PENIT = 0
            ENO3 = 0

        End If
        '********************************************************************************************************

        'DETERMINE PROCESS OXYGEN DEMANDS
        '---------------------------------

        If rbNonNit.Checked Then ' non nit process


            OUC = (0.56 + ((0.212 * SAge) / (1 + 0.241 * SAge))) * PEBOD ' non nitrifying process
            ' Math.Log is natural log; SAge 5 gives 1.44 − 0.107 × 1.609 ≈ 1.27.
            PFC = 1.44 - (((0.107) * (Math.Log(SAge)))) ' factor for peak carbon oxidation rate
            OUPeak = OUC * PFC
            ' g/PE/d × PE / 1000 / 24 gives kg O2/h.
            FTRPeak = OUPeak * POP / 24000
            OUAve = OUC
            FTRAve = OUAve * POP / 24000

            ' max blower capacity (Nm3/h)

            BlwrCap = FTRPeak / (0.01626 * DifSub * afactor * 0.9449339207048458)

        End If

        If rbNit.Checked Then  'Nit process

            OUC = (0.56 + ((0.212 * SAge) / (1 + 0.241 * SAge))) * PEBOD 'carbonaceous consumption

            OUN = 4.3 * PENIT

            PFC = 1.44 - (((0.107) * (Math.Log(SAge)))) 'factors to account for peak O2 demands
            ' SAge 10 gives 9 / 10^0.558 ≈ 2.49.
            PFN = 9 / (SAge ^ (0.558))

            OUPeakC = (OUC * PFC) + OUN
            OUPeakN = (OUN * PFN) + OUC


            ' Peak demand is the larger of carbon peak plus average N demand or N peak plus
            ' average carbon demand.
            If OUPeakC > OUPeakN Then
                OUPeak = OUPeakC
                FTRPeak = OUPeak * POP / 24000
            Else
                OUPeak = OUPeakN
                FTRPeak = OUPeak * POP / 24000
            End If

            OUAve = OUC + OUN
            FTRAve = OUAve * POP / 24000
            BlwrCap = FTRPeak / (0.01626 * DifSub * afactor * 0.7797356828193832)

        End If
        '**nit nit  part**


        If rbNRem.Checked Then ' nit removal process

            ' FTemp is reassigned at maximum temperature; yield above used the minimum-temperature
            ' value, so this must follow the yield step.
            FTemp = 1.072 ^ (MaxTemp - 15)
            OUC = (0.56 + (0.15 * SAge * FTemp) / (1 + 0.17 * SAge * FTemp)) * PEBOD - (2.9 * PEDN)
            OUN = 4.3 * (PENIT + PEDN)
            PFC = 1.3
            PFN = 2
            OUPeakC = OUC * PFC + OUN
            OUPeakN = OUN * PFN + OUC

            If OUPeakC > OUPeakN Then
                OUPeak = OUPeakC
                FTRPeak = OUPeak * POP / 24000
            Else
                OUPeak = OUPeakN
                FTRPeak = OUPeak * POP / 24000
            End If

            OUAve = OUC + OUN
            FTRAve = OUAve * POP / 24000
            BlwrCap = FTRPeak / (0.015 * DifSub * afactor * 0.7533908754623923)

        End If


        'DESIGN SECONDARY SED TANKS
        ' must have a single water depth

        SWH = Val(TxtSWH.Text)

        ' Exiting here leaves the workbook unopened and unwritten.
        If SWH < 1.5 Or SWH > 3 Then
            MessageBox.Show("Side wall height should be in the range 1.5m to 3.0m")
            Exit Sub
        End If


        'must have a single MLSS
        MLSSI = MLSSI / 1000 'convert MLSS from mg/l to kg/m3

        ' MLSS was entered in mg/l, so the accepted input is 2500–4000.
        If MLSSI < 2.5 Or MLSSI > 4 Then
            MessageBox.Show("MLSS should be in the range 2.5m to 4.0 kg/m^3")
            Exit Sub
        End If

        'enter DSVI
        DSVI = Val(txtDSVI.Text)

        ' at PWWF for DSV
        Q = (PEDWF * PWWFF * POP) / (24000 * STREAMS)
        MLSS = MLSSI ' mlss at pwwf

        SSH = SWH - 1.2  '1.2 reduced water depth at pwwf due to potential sludge blanket

        ' Diluted sludge volume in ml/l; 3.5 kg/m3 × 120 ml/g = 420.
        DSV = MLSS * DSVI

        'calc and adjust SLR

        QA = 0.333 + (200 / DSV)
        ' For DSV 420, QA = 0.333 + 200/420 ≈ 0.81 m/h and QSV ≈ 340, inside the band.
        QSV = DSV * QA

        ' QSV is held to 300–400 and QA is recomputed so that QSV = DSV × QA still holds.
        If QSV < 300 Then
            QSV = 300
            QA = QSV / DSV
        End If

        If QSV > 400 Then
            QSV = 400
            QA = QSV / DSV
        End If


        'SST AREA CALCULATION AND DIMENSIONING
        '-------------------------------------
        AST = Q / QA

        ' 0.785 is π/4, giving a diameter from a circular area.
        D = (Q / 0.785) ^ 0.5

        PSTT = AST * ((D / 72) + SSH) * MLSS  ' sedimentation tank throughput at PWWF

        RSTT = 0 ' initialised

        ' RSTT starts at 0, so the body runs at least once for any non-negative PSTT. MLSS drops
        ' by 0.01 kg/m3 per pass and stops short of 70% of the design value, below 1.99, or once
        ' reactor storage exceeds clarifier throughput.
        While PSTT >= RSTT  'these loops are optional

            MLSS = MLSS - 0.01

            DSV = MLSS * DSVI
            QA = 0.333 + (200 / DSV)
            QSV = DSV * QA


            'adjust SLR
            If QSV < 300 Then
                QSV = 300
                QA = QSV / DSV
            End If

            If QSV > 400 Then
                QSV = 400
                QA = QSV / DSV
            End If

            'calc  SST AREA
            AST = Q / QA

            D = (AST / 0.785) ^ 0.5

            ' Reactor MLSS used for throughput is never below the current MLSS.
            XSTR = 480 / DSVI ' reactor mlss
            If (XSTR < MLSS) Then XSTR = MLSS


            PSTT = AST * ((D / 72) + SSH) * XSTR ' throughput at pwwf

            'streams with sst outside stream
            RSTT = ATStrmVol * (MLSSI - MLSS)


            'LOOP PARTS THAT CAN BE OMITTED
            'allow msls to fall to value no less than 70% of design value
            If ((MLSS - 0.01) < (0.7 * MLSSI)) Or (MLSS < 1.99) Or (RSTT > PSTT) Then Exit While

        End While

        'assume ws carried out with new MLSS value
        DWRR = MLSSI / ((1200 / DSVI) - MLSSI)
        ' Wet-weather recycle uses the MLSS reduced by the loop; dry-weather uses the design
        ' value.
        WWRR = MLSS / ((1200 / DSVI) + 2 - MLSS)

        ' design anaerobic selector volume
        If cbAnaerSel.Checked Then AnaerVol = (0.75 * (Q / PWWFF)) * (1 + DWRR)

        '-------------------------------------------------------------------------------------------
        'streamline setup

        Dim strCategory, strPath, EPCAM, PSTS As String
        Dim xlApp As Object

        strPath = TxtFilePath.Text

        ' Late-bound COM call; it needs Excel installed and Option Strict Off.
        xlApp = CreateObject("Excel.Application")


        If rbNonNit.Checked Then strCategory = "Non-nitrifying process"

        If rbNit.Checked Then strCategory = "Nitrifying process"

        If rbNRem.Checked Then strCategory = "Nitrogen-removal process"

        ' The workbook at this path must contain a sheet named Sheet1.
        xlApp.Workbooks.Open(strPath)

        xlApp.Worksheets("Sheet1").Activate()

        xlApp.ActiveSheet.Cells(1, 1).Value = "Process Design Summary Sheet"

        xlApp.ActiveSheet.Cells(3, 1).Value = "JOB REF.:   " + txtHeading.Text


        '**************************************************************************************************

        xlApp.ActiveSheet.Cells(5, 1).Value = "CAPACITY"

        xlApp.ActiveSheet.Cells(6, 1).Value = "Design PE (10^3)   " + TxtPOP.Text

        xlApp.ActiveSheet.Cells(7, 1).Value = "No. of streams     " + txtStreams.Text

        'HYDRAULIC LOAD
        xlApp.ActiveSheet.Cells(9, 1).Value = "HYDRAULIC LOADING"

        xlApp.ActiveSheet.Cells(10, 1).Value = "DWF (l/PE.d)   " + txtPEDWF.Text

        xlApp.ActiveSheet.Cells(11, 1).Value = "PWWF (DWF)   " + txtPWWF.Text

        ' RAW EFFLUENT POLLUTANT LOADING
        xlApp.ActiveSheet.Cells(13, 1).Value = "ORGANIC LOADING"

        xlApp.ActiveSheet.Cells(14, 1).Value = "BOD loading (g/PE.d)    " + txtPEBOD.Text

        xlApp.ActiveSheet.Cells(15, 1).Value = "COD loading (g/PE.d)  " + txtPECOD.Text

        xlApp.ActiveSheet.Cells(16, 1).Value = "SS loading (g/PE.d)       " + txtPESS.Text

        xlApp.ActiveSheet.Cells(17, 1).Value = "TKN loading (g/PE.d)   " + txtPETKN.Text

        xlApp.ActiveSheet.Cells(18, 1).Value = "TP loading (g/PE.d)      " + txtPETP.Text


        xlApp.ActiveSheet.Cells(13, 4).Value = "% recycle"

        xlApp.ActiveSheet.Cells(14, 4).Value = txtRBOD.Text

        xlApp.ActiveSheet.Cells(15, 4).Value = txtRCOD.Text

        xlApp.ActiveSheet.Cells(16, 4).Value = txtRSS.Text

        xlApp.ActiveSheet.Cells(17, 4).Value = txtRTKN.Text

        xlApp.ActiveSheet.Cells(18, 4).Value = txtRTP.Text

        xlApp.ActiveSheet.Cells(20, 1).Value = "AS PROCESS SPECIFICATION"

        xlApp.ActiveSheet.Cells(21, 1).Value = "As Process Category:   " + strCategory

        xlApp.ActiveSheet.Cells(22, 1).Value = "MLSS (mg/l)   " + txtMLSS.Text

        xlApp.ActiveSheet.Cells(23, 1).Value = "DSVI (ml/g)   " + txtDSVI.Text

        xlApp.ActiveSheet.Cells(24, 1).Value = "AS process design temp range:  10-20 degC"

        xlApp.ActiveSheet.Cells(26, 1).Value = "P-REMOVAL REQUIREMENT"

        If txtEP.Text = "" Then
            EPCAM = "Not specified"
        Else
            EPCAM = txtEP.Text
        End If
        xlApp.ActiveSheet.Cells(27, 1).Value = "Effl. P limit (mg/l)   " + EPCAM

        xlApp.ActiveSheet.Cells(31, 1).Value = "EFFLUENT N"

        xlApp.ActiveSheet.Cells(32, 1).Value = "Effluent NO3-N (mg/l)   " & FormatNumber(ENO3, 2)

        xlApp.ActiveSheet.Cells(33, 1).Value = "Effluent NH3-N (mg/l)   " & FormatNumber(ENH3, 2)


        ' ALKALINITY
        '--------------
        xlApp.ActiveSheet.Cells(35, 1).Value = "ALKALINITY DEMAND"

        xlApp.ActiveSheet.Cells(36, 1).Value = "Alk. demand (mg/l CaCO3)  " & FormatNumber(AlkDem, 2)

        xlApp.ActiveSheet.Cells(37, 1).Value = "Alk. required (mg/l CaCO3)  " & FormatNumber(AlkReq, 2)


        '  p removal section

        xlApp.ActiveSheet.Cells(39, 1).Value = "EFFLUENT P"

        xlApp.ActiveSheet.Cells(40, 1).Value = "Effluent P (mg/l)   " & FormatNumber(EP, 2)

        If cbFe.Checked = True Then

            xlApp.ActiveSheet.Cells(41, 1).Value = "Fe dose (gFe/PE)   " & FormatNumber(PEFeDose, 2)

        End If

        If cbAl.Checked = True Then

            xlApp.ActiveSheet.Cells(41, 1).Value = "Al dose (gAl/PE)   " & FormatNumber(PEAlDose, 2)

        End If


        ' ASSUMPTIONS BASED OM ATV
        '----------------------
        xlApp.ActiveSheet.Cells(43, 1).Value = "FOOTNOTES   "
        xlApp.ActiveSheet.Cells(44, 1).Value = "(1)  AS process design to ATV-DVWK-A 131E, May 2000   "

        xlApp.ActiveSheet.Cells(45, 1).Value = "(2)  SST design to STOWa, 1981   "
        '*********************************************************************************************
        'PRIMARY SEDIMENTATION TANKS
        '---------------------------
        xlApp.ActiveSheet.Cells(5, 6).Value = "PRIMARY SED TANKS"

        If PST = 0 Then
            PSTS = "None"
            xlApp.ActiveSheet.Cells(6, 6).Value = "No. of PSTs      " & PSTS

        Else

            PSTS = txtStreams.Text
            xlApp.ActiveSheet.Cells(6, 6).Value = "No. of PSTs   " & PSTS

            xlApp.ActiveSheet.Cells(7, 6).Value = "Retention time at DWF (h)   " & FormatNumber(PST, 2)

            xlApp.ActiveSheet.Cells(8, 6).Value = "BOD removal (%)   " & FormatNumber((1 - PSTBOD) * 100, 1)

            xlApp.ActiveSheet.Cells(9, 6).Value = "SS removal (%)   " & FormatNumber((1 - PSTSS) * 100, 1)

            xlApp.ActiveSheet.Cells(10, 6).Value = "TKN removal (%)   " & FormatNumber((1 - PSTTKN) * 100, 1)

            xlApp.ActiveSheet.Cells(11, 6).Value = "TP removal (%)   " & FormatNumber((1 - PSTTP) * 100, 1)

        End If


        'ANAEROBIC SELECTOR
        '------------------

        xlApp.ActiveSheet.Cells(13, 6).Value = "ANAEROBIC SELECTOR"

        If cbAnaerSel.Checked = False Then

            PSTS = "None"

            xlApp.ActiveSheet.Cells(14, 6).Value = "No. of Anaerobic selectors      " & PSTS

        Else

            PSTS = txtStreams.Text
            xlApp.ActiveSheet.Cells(15, 6).Value = "No. of Anaerobic selectors   " & PSTS

            xlApp.ActiveSheet.Cells(16, 6).Value = "Individual selector vol (m^3)   " & FormatNumber(AnaerVol, 1)

            ' PSTS is text here and is converted to a number for the multiplication, so a
            ' non-numeric stream entry fails at this line.
            xlApp.ActiveSheet.Cells(17, 6).Value = "Total selector vol (m^3)   " & FormatNumber(AnaerVol * PSTS, 1)

        End If


        '   REQUIRED REACTOR VOLUMES
        xlApp.ActiveSheet.Cells(19, 6).Value = "REQUIRED AS REACTOR VOLUME"

        xlApp.ActiveSheet.Cells(20, 6).Value = "Sludge age (d)   " & FormatNumber(SAge, 2)

        xlApp.ActiveSheet.Cells(21, 6).Value = "AS yield (kg/kg BOD)   " & FormatNumber(ASYield, 2)

        xlApp.ActiveSheet.Cells(22, 6).Value = "Reactor specific vol. (m^3/PE)   " & FormatNumber(ATPEVol, 2)

        xlApp.ActiveSheet.Cells(23, 6).Value = "Reactor stream vol. (m^3)   " & FormatNumber(ATStrmVol, 2)

        xlApp.ActiveSheet.Cells(24, 6).Value = "Reactor total vol. (m^3)   " & FormatNumber(ATTotVol, 2)

        If rbNRem.Checked Then

            xlApp.ActiveSheet.Cells(25, 6).Value = "Anoxic vol/total vol. ratio   " & FormatNumber(AnoxVolR, 2)

            xlApp.ActiveSheet.Cells(26, 6).Value = "Internal recycle ratio   " & FormatNumber(IRC, 2)

        End If

        'SECONDARY (FINAL) SED TANKS

        xlApp.ActiveSheet.Cells(28, 6).Value = "SECONDARY SED TANKS"

        xlApp.ActiveSheet.Cells(29, 6).Value = "No. of SSTs   " & txtStreams.Text

        xlApp.ActiveSheet.Cells(30, 6).Value = "Design surface loading rate (m/h)   " & FormatNumber(QA, 2)

        xlApp.ActiveSheet.Cells(31, 6).Value = "SST diameter (m)   " & FormatNumber(D, 2)

        xlApp.ActiveSheet.Cells(32, 6).Value = "SST side wall height (m)   " & FormatNumber(SWH, 2)

        xlApp.ActiveSheet.Cells(33, 6).Value = "Min. MLSS in AT at PWWF (mg/l)   " & FormatNumber(MLSS * 1000, 0)

        xlApp.ActiveSheet.Cells(34, 6).Value = "DW recycle ratio      " & FormatNumber(DWRR, 2)

        xlApp.ActiveSheet.Cells(35, 6).Value = "PWW recycle ratio      " & FormatNumber(WWRR, 2)

        'PROCESS OXYGEN DEMAND 
        '---------------------


        xlApp.ActiveSheet.Cells(37, 6).Value = "PROCESS OXYGEN DEMAND"

        xlApp.ActiveSheet.Cells(38, 6).Value = "Peak O2 demand (kgO2/h)   " & FormatNumber(FTRPeak, 2)

        xlApp.ActiveSheet.Cells(39, 6).Value = "Ave. O2 demand (kgO2/h)   " & FormatNumber(FTRAve, 2)

        xlApp.ActiveSheet.Cells(40, 6).Value = "Diffuser submergence (m)   " & FormatNumber(DifSub, 2)

        xlApp.ActiveSheet.Cells(41, 6).Value = "Alpha factor     " & FormatNumber(afactor, 2)

        xlApp.ActiveSheet.Cells(42, 6).Value = "Blower capacity (Nm^3/h)   " & FormatNumber(BlwrCap, 2)

        'SLUDGE PRODUCTION

        xlApp.ActiveSheet.Cells(44, 6).Value = "SLUDGE PRODUCTION"

        xlApp.ActiveSheet.Cells(45, 6).Value = "Primary sludge (g/PE.d)        " & FormatNumber(PRIMS, 2)

        xlApp.ActiveSheet.Cells(46, 6).Value = "Secondary sludge (g/PE.d)   " & FormatNumber(SECS, 2)

        xlApp.ActiveSheet.Cells(47, 6).Value = "Total sludge (kg/d)              " & FormatNumber(((PRIMS + SECS) * POP / 1000), 0)


        xlApp.ActiveWorkbook.Save()

        xlApp.Workbooks.Close()

        xlApp.Quit()

        xlApp = Nothing

    End Sub

    ''' <summary>
    ''' Closes the form, and with it the program.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Shows the ReadMe, a text file shipped beside the program.
    ''' </summary>
    Private Sub btnReadMe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadMe.Click
        MessageBox.Show(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ReadMe.txt")))
    End Sub
End Class
