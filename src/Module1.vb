''' <summary>
''' Checks a rectangular shallow footing using inputs held in module-level fields. It finds the
''' effective footing size under eccentric load, the ultimate bearing stress and its safety factor,
''' the sliding safety factor, and an elastic settlement summed over ten layers, then writes a
''' Greek-labelled text report into ResultText. TOTAL runs the steps in dependency order:
''' calc_Effective_Forces sets Beff, Leff and CalcDir, which the bearing and sliding routines read,
''' and calc_bearingCapacity_SF sets S_mean, which Settelment needs. Intermediate values live in
''' private module fields, so the report routines print only what the last calculation left there.
''' ChecksIndex picks which report sections are written and OutputIndex picks how much of each.
''' </summary>
Module Module1

    'Indexes
    Public OutputIndex As Byte = 1
    ''' <summary>
    ''' Section code read by ResultTextCalc. The Byte default of 0 leaves the report empty until a
    ''' caller sets a code such as 123.
    ''' </summary>
    Public ChecksIndex As Byte
    'ResultText
    Public ResultText As String = ""

    'Input Parameters
    '----------------
    'Foundation Geometry
    Public B As Single = 2.0    'Πλάτος θεμελίου
    Public L As Single = 3.0    'Μήκος θεμελίου
    Public d As Single = 0.0    'Βάθος θεμελίωσης
    ''' <summary>
    ''' Entered in degrees, like phi and beta. Every formula converts with PI/180 at the point of
    ''' use.
    ''' </summary>
    Public alpha As Single = 0  'Γωνία κλίσης θεμελίου

    'Ground Type + Forces
    Public phi As Single = 30.0    'Γωνία εσωτερικής τριβής
    Public coh As Single = 5.0     'Συνοχή
    ''' <summary>
    ''' gam_u feeds the overburden term and gam_l the self-weight term. calc_bearing_capasity turns
    ''' them into gam_u_eff and gam_l_eff according to Hw.
    ''' </summary>
    Public gam_u As Single = 20.0  'Ειδικό βάρος πάνω από την στάθμη θεμελίωσης
    Public gam_l As Single = 20.0  'Ειδικό βάρος κάτω από την στάθμη θεμελίωσης
    Public E_mod As Single = 50.0  'Μέτρο ελαστικότητας εδάφους
    ''' <summary>
    ''' Enters only the settlement modulus Es, through the factor 1 - Pois^2.
    ''' </summary>
    Public Pois As Single = 0.3    'Λόγος Poisson
    Public beta As Single = 0.0    'Γωνία κλίσης εδάφους
    ''' <summary>
    ''' Compared against Lcr in calc_bearing_capasity. Any value at or beyond Lcr gives Fact_S = 1,
    ''' so the 999 default leaves the slope factors at 1 and the overburden term unscaled.
    ''' </summary>
    Public S As Single = 999        'Απόσταση έναρξης κλίσης εδάφους από θεμέλιο
    ''' <summary>
    ''' Added to gam_u_eff*d in the overburden term, so it is scaled by Fact_S together with the
    ''' embedment.
    ''' </summary>
    Public Qsur As Single = 0.0    'Μόνιμο επιφανειακό φορτίο
    ''' <summary>
    ''' Caps the settlement depth: Z_calc is the smaller of Zcr and H_rock, so the 999 default lets
    ''' Zcr decide.
    ''' </summary>
    Public H_rock As Single = 999  'Βάθος απαρομόρφωτου βράχου
    ''' <summary>
    ''' Depth below the surface, compared against d and d + Hcr. A large default keeps gam_u and gam_l
    ''' unreduced.
    ''' </summary>
    Public Hw As Single = 999      'Βάθος Υδροφόρου Ορίζοντα

    'Acting Forces
    Public V As Single = 1000   'Κατακόρυφη δύναμη
    ''' <summary>
    ''' Hx and Hy combine into Hd, and their ratio sets Theta in calc_bearing_capasity. Hx alone
    ''' also enters the inclined-base sliding terms.
    ''' </summary>
    Public Hx As Single = 0     'Οριζόντια δύναμη κατα Χ
    Public Hy As Single = 0     'Οριζόντια δύναμη κατα Y
    Public Mx As Single = 0     'Ροπή κατα Χ
    Public My As Single = 0     'Ροπή κατα Y
    ''' <summary>
    ''' xP and yP shift the vertical load. calc_Effective_Forces adds V*xP and V*yP to the moments
    ''' before dividing by V.
    ''' </summary>
    Public xP As Single = 0     'Σημείο εφαρμογής των δυνάμεων (κατα Χ)
    Public yP As Single = 0     'Σημείο εφαρμογής των δυνάμεων (κατα Y)

    'Internal Parameters
    '-------------------
    'Effective foundation

    Public Beff As Single       'Ενεργό πλάτος θεμελίου
    ''' <summary>
    ''' After calc_Effective_Forces, Beff &lt;= Leff always holds, because the two are swapped when
    ''' needed. CalcDir records whether the swap happened.
    ''' </summary>
    Public Leff As Single       'Ενεργό μήκος θεμελίου
    Public xE As Single         'Ενεργό σημείο εφαρμογής των δυνάμεων (κατα x)
    Public yE As Single         'Ενεργό σημείο εφαρμογής των δυνάμεων (κατα y)
    ''' <summary>
    ''' Absolute eccentricity, so a resultant on either side of the centre shrinks the footing by
    ''' the same amount.
    ''' </summary>
    Private ex As Single        'Κεντροβαρική εκκεντρότητα δυνάμεων (κατα x)
    Private ey As Single        'Κεντροβαρική εκκεντρότητα δυνάμεων (κατα y)
    Private gam_u_eff As Single 'Υπολογιστικό Ειδικό βάρος πάνω από την στάθμη θεμελίωσης
    Private gam_l_eff As Single 'Υπολογιστικό Ειδικό βάρος κάτω από την στάθμη θεμελίωσης
    ''' <summary>
    ''' S capped at Lcr, so Fact_S = Scal/Lcr is at most 1.
    ''' </summary>
    Private Scal As Single      'Υπολογιστικό S
    Private Fact_S As Single    'Βοηθητικός συντελεστής

    ''' <summary>
    ''' mB and mL depend only on Beff/Leff. mTheta blends them by the load direction Theta and
    ''' serves as the exponent of iq and ig.
    ''' </summary>
    Private mB As Single        'Βοηθητικός συντελεστής κλίσης φορτίου
    Private mL As Single        'Βοηθητικός συντελεστής κλίσης φορτίου
    Private Theta As Single     'Βοηθητικός συντελεστής κλίσης φορτίου
    Private mTheta As Single    'Βοηθητικός συντελεστής κλίσης φορτίου
    ''' <summary>
    ''' Magnitude of the combined horizontal load, used in the load-inclination factors.
    ''' </summary>
    Private Hd As Single        'Βοηθητικός συντελεστής κλίσης φορτίου

    'Bearing Capacity

    'Factors
    '-------
    Private Nc As Single     'Συναρτήσεις φέρουσας ικανότητας
    Private Nq As Single     'Συναρτήσεις φέρουσας ικανότητας
    Private Ng As Single     'Συναρτήσεις φέρουσας ικανότητας
    Private sc As Single     'Συντελεστής μορφής θεμελίου
    Private sq As Single     'Συντελεστής μορφής θεμελίου
    Private sg As Single     'Συντελεστής μορφής θεμελίου
    Private bc As Single     'Συντελεστής κλίσης θεμελίου
    Private bq As Single     'Συντελεστής κλίσης θεμελίου
    Private bg As Single     'Συντελεστής κλίσης θεμελίου
    Private gc As Single     'Συντελεστής κλίσης πρανούς
    Private gq As Single     'Συντελεστής κλίσης πρανούς
    Private gg As Single     'Συντελεστής κλίσης πρανούς
    ''' <summary>
    ''' The _eff slope factors move gc, gq and gg toward 1 as Fact_S grows. Fact_S = 1 gives exactly
    ''' 1, and Fact_S = 0 keeps the raw factor.
    ''' </summary>
    Private gc_eff As Single 'Συντελεστής κλίσης πρανούς
    Private gq_eff As Single 'Συντελεστής κλίσης πρανούς
    Private gg_eff As Single 'Συντελεστής κλίσης πρανούς
    Private ic As Single     'Συντελεστής κλίσης φορτίου
    Private iq As Single     'Συντελεστής κλίσης φορτίου
    Private ig As Single     'Συντελεστής κλίσης φορτίου

    'Partial Contributions
    Private Lcr As Single    'Γεωμετρία πρίσματος ολίσθησης
    Private Hcr As Single    'Γεωμετρία πρίσματος ολίσθησης
    Private Nq_tot As Single
    Private Nc_tot As Single
    Private Ng_tot As Single
    Private Sq_ult As Single 'Επίμερους παράγοντες οριακής τάσης θραύσης
    Private Sc_ult As Single 'Επίμερους παράγοντες οριακής τάσης θραύσης
    Private Sg_ult As Single 'Επίμερους παράγοντες οριακής τάσης θραύσης
    'Contact Pressures

    Private S_ult As Single   'Συνολική οριακή τάση θραύσης
    ''' <summary>
    ''' Set by calc_bearingCapacity_SF and also read by Settelment as the surface stress, so it must
    ''' be computed first.
    ''' </summary>
    Private S_mean As Single  'Μέση τάση θεμελίου

    'Safety Factor
    Private SFbear As Single  'Συντελεστής Ασφάλειας πλαστικής θεμελίωσης

    'Foundation Sliding Check
    '------------------------

    'Safety Factor
    Private Hstab As Single                          'Υπολογισμός των Δυνάμεων ευστάθειας
    ''' <summary>
    ''' When a driving force is exactly zero, its SFslide is set to 999.99 instead of dividing.
    ''' </summary>
    Private Hinstab_X As Single, SFslide_X As Single 'Υπολογισμός του Συντελεστη ασφάλειας ολίσθησης θεμελίου κατα Χ
    Private Hinstab_Y As Single, SFslide_Y As Single 'Υπολογισμός του Συντελεστη ασφάλειας ολίσθησης θεμελίου κατα Y
    Private SFslide As Single                        'Συντελεστής ασφάλειας ολίσθησης

    'Foundation Settelment
    '---------------------
    Private Zcr As Single

    ''' <summary>
    ''' Layer thickness. Zcal, sig and sett hold one entry for each of the ten layers, indexed 0 to
    ''' 9.
    ''' </summary>
    Private dZ As Single
    Private Zcal(9) As Single
    Private sig(9) As Single
    Private sett(9) As Single

    ''' <summary>
    ''' Settlement modulus derived from E_mod scaled by 1000, footing size and Poisson ratio.
    ''' </summary>
    Private Es As Single

    Private Z_calc As Single
    ''' <summary>
    ''' Running sum of sett(i). It is reset to 0 on each Settelment call, so repeated runs do not
    ''' accumulate.
    ''' </summary>
    Private S_sett As Single

    'Text
    Private CalcDir As String


    ''' <summary>
    ''' Locates the resultant from the moments and offsets, then shrinks each side by twice its
    ''' eccentricity. Example: V=1000, My=100, xP=0 gives xE = -0.1, ex = 0.1 and Beff = 2 - 0.2 =
    ''' 1.8 m. V is the divisor for both coordinates, so it must be nonzero.
    ''' </summary>
    Public Sub calc_Effective_Forces()

        ' The minus sign on My moves the resultant toward negative x for a positive My, while Mx
        ' enters yE with a plus sign.
        xE = -(My - V * xP) / V
        yE = (Mx + V * yP) / V

        ex = Math.Abs(xE)
        ey = Math.Abs(yE)

        ' Each side loses 2*e, so the resultant sits at the centre of the reduced rectangle.
        Beff = B - 2 * ex
        Leff = L - 2 * ey

        ' Keeps Beff as the short side for every later shape and inclination factor. Example: B=3,
        ' L=2 with no eccentricity swaps to Beff=2, Leff=3 and sets CalcDir to "Y".
        If (Beff <= Leff) Then
            CalcDir = "X"
        Else
            Dim temp As Single = Beff
            Beff = Leff
            Leff = temp
            CalcDir = "Y"
        End If

    End Sub

    ''' <summary>
    ''' Builds S_ult as the sum of cohesion, overburden and self-weight terms, each a bearing factor
    ''' times shape, base-tilt, slope and load-inclination factors. It reads Beff, Leff and CalcDir,
    ''' so calc_Effective_Forces must run first. With the defaults (phi=30, coh=5, d=0, Beff=2,
    ''' Leff=3, no horizontal load), Sc_ult = 203.7, Sq_ult = 0, Sg_ult = 321.4 and S_ult = 525.1
    ''' KPa.
    ''' </summary>
    Public Sub calc_bearing_capasity()

        ' For phi=30 and Beff=2: Tan(60°) = 1.732 and Exp(PI/2*0.577) = 2.477, so Lcr = 8.58 m.
        ' The next line gives Hcr = 2*0.866*1.831 = 3.17 m.
        Lcr = Beff * Math.Tan((45 + phi / 2) * Math.PI / 180) * Math.Exp(Math.PI / 2 * Math.Tan(phi * Math.PI / 180))
        Hcr = Beff * (Math.Cos(phi * Math.PI / 180) / (2 * Math.Cos((45 + phi / 2) * Math.PI / 180))) * Math.Exp(Math.PI / 180 * (45 + phi / 2) * Math.Tan(phi * Math.PI / 180))


        ' An S beyond the slip length counts as full distance. Example: S=4.29 with Lcr=8.58 gives
        ' Fact_S = 0.5, and the 999 default gives 1.
        If (S < Lcr) Then
            Scal = S
        Else
            Scal = Lcr
        End If
        Fact_S = Scal / Lcr

        ' Blends each unit weight by how much of its zone lies below Hw, taking 10 off the weight
        ' of the submerged part. The zone is above footing level for gam_u and the band d to d+Hcr
        ' for gam_l. Example with d=0, Hcr=3.17, gam_l=20 and Hw=1.5: gam_l_eff = (20*1.5 +
        ' 10*1.67)/3.17 = 14.7.
        Select Case Hw
            Case Is < d
                gam_u_eff = (gam_u * Hw + (gam_u - 10) * (d - Hw)) / d
                gam_l_eff = gam_l - 10
            Case Is >= d
                ' Hw exactly at d + Hcr passes this first test and gives gam_l_eff = gam_l, the
                ' same result as the ElseIf branch.
                If (Hw <= d + Hcr) Then
                    gam_u_eff = gam_u
                    gam_l_eff = ((gam_l * (Hw - d)) + (gam_l - 10) * (Hcr + d - Hw)) / Hcr
                ElseIf (Hw >= d + Hcr) Then
                    gam_u_eff = gam_u
                    gam_l_eff = gam_l
                End If
        End Select

        ' These depend on phi only. For phi=30: Nq = 6.134*3 = 18.40, Nc = 17.40/0.577 = 30.14 and
        ' Ng = 2*17.40*0.577 = 20.09.
        Nq = Math.Exp(Math.PI * Math.Tan(phi * Math.PI / 180)) * (Math.Tan((45 + phi / 2) * Math.PI / 180) ^ 2)
        Nc = (Nq - 1) / Math.Tan(phi * Math.PI / 180)
        Ng = 2 * (Nq - 1) * Math.Tan(phi * Math.PI / 180)

        ' Shape factors use Beff/Leff, which is at most 1 after the swap. With the defaults: sq =
        ' 1 + 0.667*0.5 = 1.333, sc = (1.333*18.40 - 1)/17.40 = 1.352 and sg = 0.8.
        sq = 1 + ((Beff / Leff) * Math.Sin((phi * Math.PI / 180)))
        sc = ((sq * Nq) - 1) / (Nq - 1)
        sg = (1 - (0.3 * (Beff / Leff)))

        ' With alpha = 0 all three base-tilt factors are exactly 1. bc reuses bq and Nc, so Nc
        ' must already be set.
        bq = (1 - (alpha * Math.PI / 180) * Math.Tan((phi * Math.PI / 180))) ^ 2
        bc = bq - (1 - bq) / (Nc * Math.Tan(phi * Math.PI / 180))
        bg = bq

        ' With beta = 0, gq and gg are 1 and gc reduces to (Nq - 1)/(Nq - 1) = 1, so level ground
        ' leaves these terms unchanged.
        gq = (1 - Math.Tan((beta * Math.PI / 180))) ^ 1.9
        gc = (((Nq * Math.Exp(-0.0349 * beta * Math.Tan((phi * Math.PI / 180)))) - 1) * ((Nq - 1) ^ -1))
        gg = (1 - 0.5 * (Math.Tan((beta * Math.PI / 180)))) ^ 6

        ' Interpolates each slope factor toward 1 using the Fact_S from the S/Lcr step.
        gq_eff = gq + ((1 - gq) * Fact_S)
        gc_eff = gc + ((1 - gc) * Fact_S)
        gg_eff = gg + ((1 - gg) * Fact_S)

        ' The default Beff/Leff of 2/3 gives mB = 2.667/1.667 = 1.6 and mL = 3.5/2.5 = 1.4.
        mB = (2 + (Beff / Leff)) / (1 + (Beff / Leff))
        mL = (2 + (Leff / Beff)) / (1 + (Leff / Beff))

        ' Theta is measured so that 0 selects mB and 90 selects mL. When Hx = 0 the Atan is
        ' skipped and a fixed angle is used: 90 for CalcDir "X" and 0 for "Y". The "Y" branch
        ' takes the complement, matching the swap of Beff and Leff.
        If (CalcDir = "X") Then
            If (Hx = 0) Then Theta = 90 Else Theta = Math.Atan(Hy / Hx) * 180 / Math.PI
        Else
            If (Hx = 0) Then Theta = 0 Else Theta = 90 - Math.Atan(Hy / Hx) * 180 / Math.PI
        End If

        ' A negative Hy/Hx gives a negative Theta, but Cos² and Sin² ignore the sign. With the
        ' defaults (Hx = 0, CalcDir "X"), Theta = 90 and mTheta = mL = 1.4.
        mTheta = (mB * (Math.Cos((Theta * Math.PI / 180))) ^ 2) + (mL * (Math.Sin((Theta * Math.PI / 180))) ^ 2)

        ' When Hd is 0, iq, ic and ig all equal 1 whatever mTheta is.
        Hd = (Hx ^ 2 + Hy ^ 2) ^ 0.5
        ' Example: the defaults with Hx = 100 give Theta = 0 and mTheta = mB = 1.6. The
        ' denominator is 1000 + 6*5/0.577 = 1051.96, the base is 1 - 0.0951 = 0.905, and iq =
        ' 0.905^1.6 = 0.852.
        iq = (1 - (Hd / (V + (Beff * Leff) * coh / Math.Tan((phi * Math.PI / 180))))) ^ mTheta
        ' Needs Nc from above. For the example, ic = 0.852 - 0.148/(30.14*0.577) = 0.843.
        ic = iq - (1 - iq) / (Nc * Math.Tan((phi * Math.PI / 180)))
        ' Exponent mTheta+1, so ig is at most iq. For the example above, ig=0.771.
        ig = (1 - (Hd / (V + (Beff * Leff) * coh / Math.Tan((phi * Math.PI / 180))))) ^ (mTheta + 1)

        'Partial Contributions
        Sq_ult = ((gam_u_eff * d + Qsur) * Fact_S) * (Nq * sq * bq * gq_eff * iq)

        ' Only the overburden term just above is scaled by Fact_S. This cohesion term and the
        ' weight term below are not.
        Sc_ult = coh * (Nc * sc * bc * gc_eff * ic)

        ' Uses the short side Beff and the below-footing weight gam_l_eff. With d = 0 and Qsur =
        ' 0, this term and Sc_ult make up all of S_ult.
        Sg_ult = (0.5 * Beff * gam_l_eff) * (Ng * sg * bg * gg_eff * ig)

        S_ult = Sc_ult + Sq_ult + Sg_ult
    End Sub

    ''' <summary>
    ''' Divides S_ult by the mean contact pressure over the effective area. With the defaults,
    ''' S_mean = 1000/(2*3) = 166.7 KPa and SFbear = 525.1/166.7 = 3.15. Needs calc_bearing_capasity
    ''' to have run, and Settelment later reuses the S_mean set here.
    ''' </summary>
    Public Sub calc_bearingCapacity_SF()

        'Bearing Capacity Safety Factor
        S_mean = V / (Beff * Leff)

        'Safety Factor
        SFbear = S_ult / S_mean
    End Sub

    ''' <summary>
    ''' The resisting force is friction from the normal load plus cohesion over the effective base
    ''' area. Each horizontal direction's factor is that force over its driving force, and the
    ''' smaller factor is kept. Defaults with Hx = 100: Hstab = 1000*0.577 + 5*6 = 607.4 KN,
    ''' SFslide_X = 6.07, SFslide_Y = 999.99, so SFslide = 6.07.
    ''' </summary>
    Public Sub calc_sliding_SF()

        'Safety Factor
        Hstab = (((V * Math.Cos((alpha * Math.PI / 180))) + (Hx * Math.Sin((alpha * Math.PI / 180)))) * Math.Tan((phi * Math.PI / 180))) + (coh * (Beff * Leff / Math.Cos((alpha * Math.PI / 180))))

        ' On an inclined base (alpha <> 0), the along-base component of V offsets Hx. Only the X
        ' direction gets this treatment; Y uses Hy alone.
        Hinstab_X = (Hx * Math.Cos(alpha * Math.PI / 180) - V * Math.Sin((alpha * Math.PI / 180)))
        ' A zero driving force is given 999.99 so that Math.Min picks the other direction. Abs
        ' keeps the factor positive whichever way the force points.
        If (Hinstab_X = 0) Then
            SFslide_X = 999.99
        Else
            SFslide_X = Math.Abs(Hstab / Hinstab_X)
        End If

        Hinstab_Y = Hy
        If (Hinstab_Y = 0) Then
            SFslide_Y = 999.99
        Else
            SFslide_Y = Math.Abs(Hstab / Hinstab_Y)
        End If

        ' If both driving forces are zero, the result is 999.99.
        SFslide = Math.Min(SFslide_X, SFslide_Y)
    End Sub

    ''' <summary>
    ''' Sums elastic compression of ten equal layers down to Z_calc. Stress spreads over a rectangle
    ''' of (B+z) by (L+z). Uses the full B and L, not Beff and Leff, and takes S_mean from
    ''' calc_bearingCapacity_SF, which must run first.
    ''' </summary>
    Public Sub Settelment()

        ' With the defaults, 1.2/Sqrt(6) = 0.490 and 50000/(1 - 0.09) = 54945, so Es = 26918.
        Es = (1.2 * (1 / Math.Sqrt(B * L))) * ((E_mod * 1000) / (1 - (Pois ^ 2)))

        ' Positive root of z² + (B+L)·z - 19·B·L = 0, i.e. the depth where the sig(i) ratio
        ' B·L/((B+z)(L+z)) falls to 1/20. Example: B=2, L=3 gives (-5+Sqrt(481))/2 = 8.47 m.
        Zcr = (-(B + L) + Math.Sqrt((B + L) ^ 2 + 76 * (B * L))) / 2

        ' Stops the layering at H_rock when it is shallower than Zcr. The 999 default leaves
        ' Z_calc = Zcr = 8.47 m for the default footing.
        If (Zcr <= H_rock) Then
            Z_calc = Zcr
        Else
            Z_calc = H_rock
        End If

        ' Ten equal layers, with each Zcal(i) at the mid-depth of its layer.
        dZ = Z_calc / 10
        Zcal(0) = (dZ / 2)
        S_sett = 0
        ' With the defaults: dZ = 0.847, Zcal(0) = 0.42, sig(0) = 6/(2.42*3.42)*166.7 = 120.5 KPa
        ' and sett(0) = 120.5*0.847/26918 = 0.0038 m. Deeper layers give smaller sig and sett.
        For i As Integer = 0 To 9
            Zcal(i) = (i * dZ) + (dZ / 2)
            ' The ratio is 1 at z = 0 and falls with depth, reaching 1/20 at Zcr.
            sig(i) = (((B * L) / ((B + Zcal(i)) * (L + Zcal(i))))) * S_mean
            sett(i) = (sig(i) * dZ) / Es
            S_sett = S_sett + sett(i)
        Next i
    End Sub

#Region "Writing to output"

    ''' <summary>
    ''' Appends the input values to ResultText. OutputIndex 1 and 2 write short symbol lines, 3 adds
    ''' a banner and Greek descriptions, and any other value appends nothing. Values use fixed
    ''' Format patterns such as "0" or "0.00", so they print rounded.
    ''' </summary>
    Public Sub ResultTextInputParameters()
        Select Case OutputIndex
            Case 1, 2
                ResultText = ResultText + "--------- ΔΕΔΟΜΕΝΑ ΓΕΩΜΕΤΡΙΑΣ ΘΕΜΕΛΙΟΥ -----------------------------" + vbCrLf
                ResultText = ResultText + vbCrLf
                ResultText = ResultText + "B = " + Format(B, "0.00") + " m" + vbCrLf
                ResultText = ResultText + "L = " + Format(L, "0.00") + " m" + vbCrLf
                ResultText = ResultText + "d = " + Format(d, "0.0") + " m" + vbCrLf
                ResultText = ResultText + "alpha = " + Format(alpha, "0") + " deg" + vbCrLf
                ResultText = ResultText + vbCrLf

                ResultText = ResultText + "--------- ΔΕΔΟΜΕΝΑ ΕΔΑΦΟΥΣ + ΦΟΡΤΙΩΝ -----------------------------" + vbCrLf
                ResultText = ResultText + vbCrLf
                ResultText = ResultText + "phi = " + Format(phi, "0") + " deg" + vbCrLf
                ResultText = ResultText + "coh = " + Format(coh, "0") + " KPa" + vbCrLf
                ResultText = ResultText + "gam_u = " + Format(gam_u, "0.0") + " KN/m3" + vbCrLf
                ResultText = ResultText + "gam_l = " + Format(gam_l, "0.0") + " KN/m3" + vbCrLf
                ResultText = ResultText + "Εmod = " + Format(E_mod, "0") + " MN/m2" + vbCrLf
                ResultText = ResultText + "Pois = " + Format(Pois, "0.00") + vbCrLf
                ResultText = ResultText + "beta = " + Format(beta, "0") + " deg" + vbCrLf
                ResultText = ResultText + "S = " + Format(S, "0.00") + " m" + vbCrLf
                ResultText = ResultText + "Qsur = " + Format(Qsur, "0") + " KPa" + vbCrLf
                ResultText = ResultText + "H_rock = " + Format(H_rock, "0.00") + " m" + vbCrLf
                ResultText = ResultText + "Hw = " + Format(Hw, "0.00") + " m" + vbCrLf
                ResultText = ResultText + vbCrLf

                ResultText = ResultText + "--------- ΔΕΔΟΜΕΝΑ ΦΟΡΤΙΩΝ -----------------------------" + vbCrLf
                ResultText = ResultText + vbCrLf
                ResultText = ResultText + "V = " + Format(V, "0") + " KN" + vbCrLf
                ResultText = ResultText + "Hx = " + Format(Hx, "0") + " KN" + vbCrLf
                ResultText = ResultText + "Hy = " + Format(Hy, "0") + " KN" + vbCrLf
                ResultText = ResultText + "Μx = " + Format(Mx, "0") + " KNm" + vbCrLf
                ResultText = ResultText + "Μy = " + Format(My, "0") + " KNm" + vbCrLf
                ResultText = ResultText + "xP = " + Format(xP, "0.00") + " m" + vbCrLf
                ResultText = ResultText + "yP = " + Format(yP, "0.00") + " m" + vbCrLf
                ResultText = ResultText + vbCrLf

            ' Same values in the same order as cases 1 and 2, each prefixed by its description.
            Case 3
                ResultText = ResultText + "*************************************************************************" + vbCrLf
                ResultText = ResultText + "*********** ΔΕΔΟΜΕΝΑ ΥΠΟΛΟΓΙΣΜΩΝ ****************************************" + vbCrLf
                ResultText = ResultText + "*************************************************************************" + vbCrLf
                ResultText = ResultText + vbCrLf

                ResultText = ResultText + "--------- ΔΕΔΟΜΕΝΑ ΓΕΩΜΕΤΡΙΑΣ ΘΕΜΕΛΙΟΥ -----------------------------" + vbCrLf
                ResultText = ResultText + "Πλάτος θεμελίου : B = " + Format(B, "0.00") + " m" + vbCrLf
                ResultText = ResultText + "Μήκος θεμελίου : L = " + Format(L, "0.00") + " m" + vbCrLf
                ResultText = ResultText + "Βάθος θεμελίωσης : d = " + Format(d, "0.0") + " m" + vbCrLf
                ResultText = ResultText + "Γωνία κλίσης θεμελίου : alpha = " + Format(alpha, "0") + " deg" + vbCrLf
                ResultText = ResultText + vbCrLf

                ResultText = ResultText + "--------- ΔΕΔΟΜΕΝΑ ΕΔΑΦΟΥΣ + ΦΟΡΤΙΩΝ -----------------------------" + vbCrLf
                ResultText = ResultText + "Γωνία εσωτερικής τριβής : phi = " + Format(phi, "0") + " deg" + vbCrLf
                ResultText = ResultText + "Συνοχή : coh = " + Format(coh, "0") + " KPa" + vbCrLf
                ResultText = ResultText + "Ειδικό βάρος πάνω από την στάθμη θεμελίωσης : gam_u = " + Format(gam_u, "0.0") + " KN/m3" + vbCrLf
                ResultText = ResultText + "Ειδικό βάρος κάτω από την στάθμη θεμελίωσης : gam_l = " + Format(gam_l, "0.0") + " KN/m3" + vbCrLf
                ResultText = ResultText + "Μέτρο ελαστικότητας εδάφους : Εmod = " + Format(E_mod, "0") + " MN/m2" + vbCrLf
                ResultText = ResultText + "Λόγος Poisson : Pois = " + Format(Pois, "0.00") + vbCrLf
                ResultText = ResultText + "Γωνία κλίσης εδάφους : beta = " + Format(beta, "0") + " deg" + vbCrLf
                ResultText = ResultText + "Απόσταση έναρξης κλίσης εδάφους από θεμέλιο : S = " + Format(S, "0.00") + " m" + vbCrLf
                ResultText = ResultText + "Μόνιμο επιφανειακό φορτίο : Qsur = " + Format(Qsur, "0") + " KPa" + vbCrLf
                ResultText = ResultText + "Βάθος απαρομόρφωτου βράχου : H_rock = " + Format(H_rock, "0.00") + " m" + vbCrLf
                ResultText = ResultText + "Βάθος Υδροφόρου Ορίζοντα : Hw = " + Format(Hw, "0.00") + " m" + vbCrLf
                ResultText = ResultText + vbCrLf

                ResultText = ResultText + "--------- ΔΕΔΟΜΕΝΑ ΦΟΡΤΙΩΝ -----------------------------" + vbCrLf
                ResultText = ResultText + "Κατακόρυφη δύναμη : V = " + Format(V, "0") + " KN" + vbCrLf
                ResultText = ResultText + "Οριζόντια δύναμη κατα Χ : Hx = " + Format(Hx, "0") + " KN" + vbCrLf
                ResultText = ResultText + "Οριζόντια δύναμη κατα Y : Hy = " + Format(Hy, "0") + " KN" + vbCrLf
                ResultText = ResultText + "Ροπή κατα Χ : Μx = " + Format(Mx, "0") + " KNm" + vbCrLf
                ResultText = ResultText + "Ροπή κατα Y : Μy = " + Format(My, "0") + " KNm" + vbCrLf
                ResultText = ResultText + "Σημείο εφαρμογής δυνάμεων (κατα Χ) : xP = " + Format(xP, "0.00") + " m" + vbCrLf
                ResultText = ResultText + "Σημείο εφαρμογής δυνάμεων (κατα Y) : yP = " + Format(yP, "0.00") + " m" + vbCrLf
                ResultText = ResultText + vbCrLf

        End Select

    End Sub

    ''' <summary>
    ''' Appends bearing results from the fields set by calc_Effective_Forces, calc_bearing_capasity
    ''' and calc_bearingCapacity_SF, so those must run first. Case 1 prints only S_ult, S_mean and
    ''' SFbear, case 2 adds the intermediate factors, and case 3 also prints each formula's text
    ''' beside its value.
    ''' </summary>
    Public Sub ResultTextBearingCapacity()
        Select Case OutputIndex
            Case 1
                ResultText = ResultText + "--------- ΥΠΟΛΟΓΙΣΜΟΣ ΤΟΥ ΣΥΝΤΕΛΕΣΤΗ ΑΣΦΑΛΕΙΑΣ ΘΕΜΕΛΙΩΣΗΣ ------------------" + vbCrLf
                ResultText = ResultText + vbCrLf
                ' Shows whether Beff and Leff were swapped ("Y") or kept ("X").
                ResultText = ResultText + "Διεύθυνση Υπολογισμών κατά " + CalcDir + vbCrLf
                ResultText = ResultText + vbCrLf

                ResultText = ResultText + "S_ult = Sc_ult+Sq_ult+Sg_ult = " + Format(S_ult, "0.0") + " KPa" + vbCrLf
                ResultText = ResultText + "S_mean = V/(Beff*Leff) = " + Format(S_mean, "0.0") + " KPa" + vbCrLf
                ResultText = ResultText + vbCrLf

                ResultText = ResultText + "SFbear = S_ult/S_mean = " + Format(SFbear, "0.00") + vbCrLf
                ResultText = ResultText + vbCrLf

            Case 2
                ResultText = ResultText + "--------- ΓΕΩΜΕΤΡΙΑ ΕΝΕΡΓΟΥ ΘΕΜΕΛΙΟΥ ------------------" + vbCrLf
                ResultText = ResultText + "Ενεργό πλάτος θεμελίου : Beff = " + Format(Beff, "0.00") + " m" + vbCrLf
                ResultText = ResultText + "Ενεργό μήκος θεμελίου : Leff = " + Format(Leff, "0.00") + " m" + vbCrLf
                ResultText = ResultText + vbCrLf

                ResultText = ResultText + "--------- ΓΕΩΜΕΤΡΙΑ ΠΡΙΣΜΑΤΟΣ ΟΛΙΣΘΗΣΗΣ ------------------" + vbCrLf
                ResultText = ResultText + "Lcr = " + Format(Lcr, "0.00") + " m" + vbCrLf
                ResultText = ResultText + "Hcr = " + Format(Hcr, "0.00") + " m" + vbCrLf
                ResultText = ResultText + "gam_u_eff = " + Format(gam_u_eff, "0.0") + " KN/m3" + vbCrLf
                ResultText = ResultText + "gam_l_eff = " + Format(gam_l_eff, "0.0") + " KN/m3" + vbCrLf
                ResultText = ResultText + "Scal = " + Format(Scal, "0.00") + " m" + vbCrLf
                ResultText = ResultText + "Fact_S = " + Format(Fact_S, "0.00") + vbCrLf
                ResultText = ResultText + vbCrLf

                ResultText = ResultText + "--------- ΣΥΝΤΕΛΕΣΤΕΣ ΦΕΡΟΥΣΑΣ ΙΚΑΝΟΤΗΤΑΣ ------------------" + vbCrLf
                ResultText = ResultText + "Nc = " + Format(Nc, "0.00") + vbCrLf
                ResultText = ResultText + "Nq = " + Format(Nq, "0.00") + vbCrLf
                ResultText = ResultText + "Ng = " + Format(Ng, "0.00") + vbCrLf
                ResultText = ResultText + vbCrLf

                ResultText = ResultText + "--------- ΣΥΝΤΕΛΕΣΤΕΣ ΜΟΡΦΗΣ ΘΕΜΕΛΙΟΥ ------------------" + vbCrLf
                ResultText = ResultText + "sc = " + Format(sc, "0.000") + vbCrLf
                ResultText = ResultText + "sq = " + Format(sq, "0.000") + vbCrLf
                ResultText = ResultText + "sg = " + Format(sg, "0.000") + vbCrLf
                ResultText = ResultText + vbCrLf

                ResultText = ResultText + "--------- ΣΥΝΤΕΛΕΣΤΕΣ ΚΛΙΣΗΣ ΘΕΜΕΛΙΟΥ ------------------" + vbCrLf
                ResultText = ResultText + "bc = " + Format(bc, "0.000") + vbCrLf
                ResultText = ResultText + "bq = " + Format(bq, "0.000") + vbCrLf
                ResultText = ResultText + "bg = " + Format(bg, "0.000") + vbCrLf
                ResultText = ResultText + vbCrLf

                ResultText = ResultText + "--------- ΣΥΝΤΕΛΕΣΤΕΣ ΚΛΙΣΗΣ ΠΡΑΝΟΥΣ ------------------" + vbCrLf
                ResultText = ResultText + "gc_eff = " + Format(gc_eff, "0.000") + vbCrLf
                ResultText = ResultText + "gq_eff = " + Format(gq_eff, "0.000") + vbCrLf
                ResultText = ResultText + "gg_eff = " + Format(gg_eff, "0.000") + vbCrLf
                ResultText = ResultText + vbCrLf

                ResultText = ResultText + "--------- ΣΥΝΤΕΛΕΣΤΕΣ ΚΛΙΣΗΣ ΦΟΡΤΙΟΥ ------------------" + vbCrLf
                ResultText = ResultText + "Διεύθυνση Υπολογισμών κατά " + CalcDir + vbCrLf
                ResultText = ResultText + "ic = " + Format(ic, "0.000") + vbCrLf
                ResultText = ResultText + "iq = " + Format(iq, "0.000") + vbCrLf
                ResultText = ResultText + "ig = " + Format(ig, "0.000") + vbCrLf
                ResultText = ResultText + vbCrLf

                ResultText = ResultText + "--------- ΕΠΙΜΕΡΟΥΣ ΠΑΡΑΓΟΝΤΕΣ ΟΡΙΑΚΗΣ ΤΑΣΗΣ ΘΡΑΥΣΗΣ ------------------" + vbCrLf
                ResultText = ResultText + "Sc_ult = coh*(Nc*sc*bc*gc_eff*ic) = " + Format(Sc_ult, "0.0") + " KPa" + vbCrLf
                ResultText = ResultText + "Sq_ult = ((gam_u_eff*d+Qsur)*Fact_S)*(Nq*sq*bq*gq_eff*iq) = " + Format(Sq_ult, "0.0") + " KPa" + vbCrLf
                ResultText = ResultText + "Sg_ult = (0.5*Beff*gam_l_eff)*(Ng*sg*bg*gg_eff*ig) = " + Format(Sg_ult, "0.0") + " KPa" + vbCrLf
                ResultText = ResultText + vbCrLf

                ResultText = ResultText + "--------- ΥΠΟΛΟΓΙΣΜΟΣ ΤΗΣ ΟΡΙΑΚΗΣ ΤΑΣΗΣ ΘΡΑΥΣΗΣ ΘΕΜΕΛΙΟΥ ------------------" + vbCrLf
                ResultText = ResultText + "S_ult = Sc_ult+Sq_ult+Sg_ult = " + Format(S_ult, "0.0") + " KPa" + vbCrLf
                ResultText = ResultText + vbCrLf

                ResultText = ResultText + "--------- ΥΠΟΛΟΓΙΣΜΟΣ ΤΗΣ ΜΕΣΗΣ ΤΑΣΗΣ ΘΕΜΕΛΙΟΥ ------------------" + vbCrLf
                ResultText = ResultText + "S_mean = V/(Beff*Leff) = " + Format(S_mean, "0.0") + " KPa" + vbCrLf
                ResultText = ResultText + vbCrLf

                ResultText = ResultText + "--------- ΥΠΟΛΟΓΙΣΜΟΣ ΤΟΥ ΣΥΝΤΕΛΕΣΤΗ ΑΣΦΑΛΕΙΑΣ ΘΕΜΕΛΙΩΣΗΣ ------------------" + vbCrLf
                ResultText = ResultText + "SFbear = S_ult/S_mean = " + Format(SFbear, "0.00") + vbCrLf
                ResultText = ResultText + vbCrLf

            Case 3
                ResultText = ResultText + "*************************************************************************" + vbCrLf
                ResultText = ResultText + "*********** ΥΠΟΛΟΓΙΣΜΟΙ ΦΕΡΟΥΣΑΣ ΙΚΑΝΟΤΗΤΑΣ ΘΕΜΕΛΙΟΥ ********************" + vbCrLf
                ResultText = ResultText + "*************************************************************************" + vbCrLf
                ResultText = ResultText + vbCrLf


                ResultText = ResultText + "--------- ΓΕΩΜΕΤΡΙΑ ΕΝΕΡΓΟΥ ΘΕΜΕΛΙΟΥ ------------------" + vbCrLf
                ' The formula strings are plain text. Changing a calculation routine does not
                ' update what is printed here.
                ResultText = ResultText + "Ενεργό σημείο εφαρμογής των δυνάμεων (κατα x) : xE = -(My-V*xP)/V = " + Format(xE, "0.00") + " m" + vbCrLf
                ResultText = ResultText + "Ενεργό σημείο εφαρμογής των δυνάμεων (κατα y) : yE = +(Mx+V*yP)/V = " + Format(yE, "0.00") + " m" + vbCrLf
                ResultText = ResultText + "Κεντροβαρική εκκεντρότητα δυνάμεων (κατα x) : ex = Abs(xE)= " + Format(ex, "0.00") + " m" + vbCrLf
                ResultText = ResultText + "Κεντροβαρική εκκεντρότητα δυνάμεων (κατα y) : ey = Abs(yE)= " + Format(ey, "0.00") + " m" + vbCrLf
                ResultText = ResultText + "Ενεργό πλάτος θεμελίου : Beff = B-2*ex = " + Format(Beff, "0.00") + " m" + vbCrLf
                ResultText = ResultText + "Ενεργό μήκος θεμελίου : Leff = L-2*ey = " + Format(Leff, "0.00") + " m" + vbCrLf
                ResultText = ResultText + vbCrLf

                ResultText = ResultText + "--------- ΓΕΩΜΕΤΡΙΑ ΠΡΙΣΜΑΤΟΣ ΟΛΙΣΘΗΣΗΣ ------------------" + vbCrLf
                ResultText = ResultText + "Lcr = Beff*Tan((45+phi/2))*Exp((PI/2)*Tan(phi)) = " + Format(Lcr, "0.00") + " m" + vbCrLf
                ResultText = ResultText + "Hcr = Beff*(Cos(phi)/(2*Cos((45+phi/2))))*Exp((PI/180)*(45+phi/2)*Tan(phi)) = " + Format(Hcr, "0.00") + " m" + vbCrLf
                ResultText = ResultText + "Υπολογιστικό Ειδικό βάρος πάνω από την στάθμη θεμελίωσης : gam_u_eff = " + Format(gam_u_eff, "0.0") + " KN/m3" + vbCrLf
                ResultText = ResultText + "Υπολογιστικό Ειδικό βάρος κάτω από την στάθμη θεμελίωσης : gam_l_eff = " + Format(gam_l_eff, "0.0") + " KN/m3" + vbCrLf
                ResultText = ResultText + "Scal = (if S<Lcr then Scal=S else Scal=Lcr) = " + Format(Scal, "0.00") + " m" + vbCrLf
                ResultText = ResultText + "Fact_S = Scal/Lcr = " + Format(Fact_S, "0.00") + vbCrLf
                ResultText = ResultText + vbCrLf

                ResultText = ResultText + "--------- ΣΥΝΤΕΛΕΣΤΕΣ ΦΕΡΟΥΣΑΣ ΙΚΑΝΟΤΗΤΑΣ ------------------" + vbCrLf
                ResultText = ResultText + "Nc = (Nq-1)/Tan(phi) = " + Format(Nc, "0.00") + vbCrLf
                ResultText = ResultText + "Nq = (Exp(PI*Tan(phi)))*((Tan((45+phi/2)))^2) = " + Format(Nq, "0.00") + vbCrLf
                ResultText = ResultText + "Ng = 2*(Nq-1)*Tan(phi) = " + Format(Ng, "0.00") + vbCrLf
                ResultText = ResultText + vbCrLf

                ResultText = ResultText + "--------- ΣΥΝΤΕΛΕΣΤΕΣ ΜΟΡΦΗΣ ΘΕΜΕΛΙΟΥ ------------------" + vbCrLf
                ResultText = ResultText + "sc = (sq*Nq-1)/(Nq-1) = " + Format(sc, "0.000") + vbCrLf
                ResultText = ResultText + "sq = 1+(Beff/Leff)*Sin((phi)) = " + Format(sq, "0.000") + vbCrLf
                ResultText = ResultText + "sg = 1-0.3*(Beff/Leff) = " + Format(sg, "0.000") + vbCrLf
                ResultText = ResultText + vbCrLf

                ResultText = ResultText + "--------- ΣΥΝΤΕΛΕΣΤΕΣ ΚΛΙΣΗΣ ΘΕΜΕΛΙΟΥ ------------------" + vbCrLf
                ResultText = ResultText + "bc = bq-(1-bq)/(Nc*Tan(phi)) = " + Format(bc, "0.000") + vbCrLf
                ResultText = ResultText + "bq = (1-(alpha)*Tan(phi))^2 = " + Format(bq, "0.000") + vbCrLf
                ResultText = ResultText + "bg = bq = " + Format(bg, "0.000") + vbCrLf
                ResultText = ResultText + vbCrLf

                ResultText = ResultText + "--------- ΣΥΝΤΕΛΕΣΤΕΣ ΚΛΙΣΗΣ ΠΡΑΝΟΥΣ ------------------" + vbCrLf
                ResultText = ResultText + "gc = (Nq*Exp(-0.0349*beta*Tan(phi))-1)*((Nq-1)^-1) = " + Format(gc, "0.000") + vbCrLf
                ResultText = ResultText + "gq = (1-Tan(beta))^1.9 = " + Format(gq, "0.000") + vbCrLf
                ResultText = ResultText + "gg = (1-0.5*Tan(beta))^6 = " + Format(gg, "0.000") + vbCrLf
                ResultText = ResultText + "gc_eff = gc+(1-gc)*Fact_S = " + Format(gc_eff, "0.000") + vbCrLf
                ResultText = ResultText + "gq_eff = gq+(1-gq)*Fact_S = " + Format(gq_eff, "0.000") + vbCrLf
                ResultText = ResultText + "gg_eff = gg+(1-gg)*Fact_S = " + Format(gg_eff, "0.000") + vbCrLf
                ResultText = ResultText + vbCrLf

                ResultText = ResultText + "--------- ΣΥΝΤΕΛΕΣΤΕΣ ΚΛΙΣΗΣ ΦΟΡΤΙΟΥ ------------------" + vbCrLf
                ResultText = ResultText + "Διεύθυνση Υπολογισμών κατά " + CalcDir + vbCrLf
                ResultText = ResultText + "mB = (2+Beff/Leff)/(1+Beff/Leff) = " + Format(mB, "0.00") + vbCrLf
                ResultText = ResultText + "mL = (2+Leff/Beff)/(1+Leff/Beff) = " + Format(mL, "0.00") + vbCrLf
                ' The value shown is the Theta actually used, including the fixed angles chosen
                ' when Hx = 0.
                ResultText = ResultText + "Theta = (Atan(Hy/Hx))*180/PI = " + Format(Theta, "0.00") + " deg" + vbCrLf
                ResultText = ResultText + "mTheta = mB*(Cos(Theta))^2+mL*(Sin(Theta))^2 = " + Format(mTheta, "0.00") + vbCrLf
                ResultText = ResultText + "Hd = (Hx^2+Hy^2)^0.5 = " + Format(Hd, "0.00") + " KN" + vbCrLf
                ResultText = ResultText + "ic = iq-(1-iq)/(Nc*Tan(phi)) = " + Format(ic, "0.000") + vbCrLf
                ResultText = ResultText + "iq = (1-Hd/(V+(Beff*Leff)*coh/Tan(phi)))^mTheta = " + Format(iq, "0.000") + vbCrLf
                ResultText = ResultText + "ig = (1-Hd/(V+(Beff*Leff)*coh/Tan(phi)))^(mTheta+1) = " + Format(ig, "0.000") + vbCrLf
                ResultText = ResultText + vbCrLf

                ResultText = ResultText + "--------- ΕΠΙΜΕΡΟΥΣ ΠΑΡΑΓΟΝΤΕΣ ΟΡΙΑΚΗΣ ΤΑΣΗΣ ΘΡΑΥΣΗΣ ------------------" + vbCrLf
                ResultText = ResultText + "Sc_ult = coh*(Nc*sc*bc*gc_eff*ic) = " + Format(Sc_ult, "0.0") + " KPa" + vbCrLf
                ResultText = ResultText + "Sq_ult = ((gam_u_eff*d+Qsur)*Fact_S)*(Nq*sq*bq*gq_eff*iq) = " + Format(Sq_ult, "0.0") + " KPa" + vbCrLf
                ResultText = ResultText + "Sg_ult = (0.5*Beff*gam_l_eff)*(Ng*sg*bg*gg_eff*ig) = " + Format(Sg_ult, "0.0") + " KPa" + vbCrLf
                ResultText = ResultText + vbCrLf

                ResultText = ResultText + "--------- ΥΠΟΛΟΓΙΣΜΟΣ ΤΗΣ ΟΡΙΑΚΗΣ ΤΑΣΗΣ ΘΡΑΥΣΗΣ ΘΕΜΕΛΙΟΥ ------------------" + vbCrLf
                ResultText = ResultText + "S_ult = Sc_ult+Sq_ult+Sg_ult = " + Format(S_ult, "0.0") + " KPa" + vbCrLf
                ResultText = ResultText + vbCrLf

                ResultText = ResultText + "--------- ΥΠΟΛΟΓΙΣΜΟΣ ΤΗΣ ΜΕΣΗΣ ΤΑΣΗΣ ΘΕΜΕΛΙΟΥ ------------------" + vbCrLf
                ResultText = ResultText + "S_mean = V/(Beff*Leff) = " + Format(S_mean, "0.0") + " KPa" + vbCrLf
                ResultText = ResultText + vbCrLf

                ResultText = ResultText + "--------- ΥΠΟΛΟΓΙΣΜΟΣ ΤΟΥ ΣΥΝΤΕΛΕΣΤΗ ΑΣΦΑΛΕΙΑΣ ΘΕΜΕΛΙΩΣΗΣ ------------------" + vbCrLf
                ResultText = ResultText + "SFbear = S_ult/S_mean = " + Format(SFbear, "0.00") + vbCrLf
                ResultText = ResultText + vbCrLf

        End Select

    End Sub

    ''' <summary>
    ''' Appends the sliding results set by calc_sliding_SF. Case 1 prints SFslide only, case 2 adds
    ''' Hstab and both directional forces and factors, and case 3 adds the formulas. A printed
    ''' 999.99 marks a direction with zero driving force.
    ''' </summary>
    Public Sub ResultTextSlidingCheck()
        Select Case OutputIndex
            Case 1
                ResultText = ResultText + "--------- ΥΠΟΛΟΓΙΣΜΟΣ ΤΟΥ ΣΥΝΤΕΛΕΣΤΗ ΑΣΦΑΛΕΙΑΣ ΟΛΙΣΘΗΣΗΣ ΘΕΜΕΛΙΟΥ ------------------" + vbCrLf
                ResultText = ResultText + vbCrLf
                ResultText = ResultText + "SFslide = min(SFslide_X, SFslide_Y) = " + Format(SFslide, "0.00") + vbCrLf
                ResultText = ResultText + vbCrLf

            Case 2
                ResultText = ResultText + "--------- ΥΠΟΛΟΓΙΣΜΟΣ ΤΟΥ ΣΥΝΤΕΛΕΣΤΗ ΑΣΦΑΛΕΙΑΣ ΟΛΙΣΘΗΣΗΣ ΘΕΜΕΛΙΟΥ ------------------" + vbCrLf
                ResultText = ResultText + vbCrLf
                ResultText = ResultText + "Hstab = " + Format(Hstab, "0.00") + " KN" + vbCrLf
                ResultText = ResultText + vbCrLf

                ResultText = ResultText + "Hinstab_X = " + Format(Hinstab_X, "0.00") + " KN" + vbCrLf
                ResultText = ResultText + "SFslide_X = abs(Hstab/Hinstab_X) = " + Format(SFslide_X, "0.00") + vbCrLf
                ResultText = ResultText + vbCrLf

                ResultText = ResultText + "Hinstab_Y = " + Format(Hinstab_Y, "0.00") + " KN" + vbCrLf
                ResultText = ResultText + "SFslide_Y = abs(Hstab/Hinstab_Y) = " + Format(SFslide_Y, "0.00") + vbCrLf
                ResultText = ResultText + vbCrLf

                ResultText = ResultText + "SFslide = min(SFslide_X, SFslide_Y) = " + Format(SFslide, "0.00") + vbCrLf
                ResultText = ResultText + vbCrLf

            Case 3
                ResultText = ResultText + "*************************************************************************" + vbCrLf
                ResultText = ResultText + "*********** ΥΠΟΛΟΓΙΣΜΟΙ ΕΛΕΓΧΟΥ ΟΛΙΣΘΗΣΗΣ ΘΕΜΕΛΙΟΥ **********************" + vbCrLf
                ResultText = ResultText + "*************************************************************************" + vbCrLf
                ResultText = ResultText + vbCrLf

                ResultText = ResultText + "--------- ΥΠΟΛΟΓΙΣΜΟΣ ΤΩΝ ΔΥΝΑΜΕΩΝ ΕΥΣΤΑΘΕΙΑΣ ΚΑΙ ΟΛΙΣΘΗΣΗΣ ΤΟΥ ΘΕΜΕΛΙΟΥ ------------------" + vbCrLf
                ResultText = ResultText + "Hstab= (V*Cos(alpha*(PI/180))+Hx*Sin(alpha*(PI/180)))*Tan(phi*(PI/180))+coh*(Beff*Leff/Cos(alpha*(PI/180))) = " + Format(Hstab, "0.00") + " KN" + vbCrLf
                ResultText = ResultText + vbCrLf

                ResultText = ResultText + "Hinstab_X = (Hx*Cos(alpha*(PI/180))-V*Sin(alpha*(PI/180))) = " + Format(Hinstab_X, "0.00") + " KN" + vbCrLf
                ResultText = ResultText + "SFslide_X = abs(Hstab/Hinstab_X) = " + Format(SFslide_X, "0.00") + vbCrLf
                ResultText = ResultText + vbCrLf

                ResultText = ResultText + "Hinstab_Y = Hy = " + Format(Hinstab_Y, "0.00") + " KN" + vbCrLf
                ResultText = ResultText + "SFslide_Y = abs(Hstab/Hinstab_Y) = " + Format(SFslide_Y, "0.00") + vbCrLf
                ResultText = ResultText + vbCrLf

                ResultText = ResultText + "--------- ΥΠΟΛΟΓΙΣΜΟΣ ΤΟΥ ΣΥΝΤΕΛΕΣΤΗ ΑΣΦΑΛΕΙΑΣ ΟΛΙΣΘΗΣΗΣ ΘΕΜΕΛΙΟΥ ------------------" + vbCrLf
                ResultText = ResultText + "SFslide = min(SFslide_X, SFslide_Y) = " + Format(SFslide, "0.00") + vbCrLf
                ResultText = ResultText + vbCrLf

        End Select

    End Sub

    ''' <summary>
    ''' Appends settlement results from Settelment. Case 1 prints S_sett, case 2 adds Es, and case 3
    ''' prints the depth formulas plus one row per layer.
    ''' </summary>
    Public Sub ResultTextSettelment()
        Select Case OutputIndex
            Case 1
                ResultText = ResultText + "--------- ΥΠΟΛΟΓΙΣΜΟΣ ΤΩΝ ΚΑΘΙΖΗΣΕΩΝ ΘΕΜΕΛΙΟΥ ------------------" + vbCrLf
                ResultText = ResultText + vbCrLf
                ResultText = ResultText + "S_sett = " + Format(S_sett, "0.0000") + " m" + vbCrLf
                ResultText = ResultText + vbCrLf
            Case 2
                ResultText = ResultText + "--------- ΥΠΟΛΟΓΙΣΜΟΣ ΤΩΝ ΚΑΘΙΖΗΣΕΩΝ ΘΕΜΕΛΙΟΥ ------------------" + vbCrLf
                ResultText = ResultText + vbCrLf
                ResultText = ResultText + "Es = " + Format(Es, "0") + " KN/m3" + vbCrLf
                ResultText = ResultText + vbCrLf
                ResultText = ResultText + "S_sett = " + Format(S_sett, "0.0000") + " m" + vbCrLf
                ResultText = ResultText + vbCrLf

            Case 3
                ResultText = ResultText + "*************************************************************************" + vbCrLf
                ResultText = ResultText + "*********** ΥΠΟΛΟΓΙΣΜΟΣ ΚΑΘΙΖΗΣΕΩΝ ΘΕΜΕΛΙΟΥ *****************************" + vbCrLf
                ResultText = ResultText + "*************************************************************************" + vbCrLf
                ResultText = ResultText + vbCrLf

                ResultText = ResultText + "--------- ΠΡΟΣΕΓΓΙΣΤΙΚΟΣ ΥΠΟΛΟΓΙΣΜΟΣ ΤΩΝ ΑΜΕΣΩΝ (ΕΛΑΣΤΙΚΩΝ) ΚΑΘΙΖΗΣΕΩΝ ΘΕΜΕΛΙΟΥ ------------------" + vbCrLf
                ' The printed constant 4*((1/0.05) - 1) equals the 76 used in Settelment.
                ResultText = ResultText + "Zcr = (-(B+L)+Sqrt((B+L)^2+4*((1/0.05)-1)*(B*L)))/2 = " + Format(Zcr, "0.00") + " m" + vbCrLf
                ResultText = ResultText + "Z_calc = (if Zcr<=H_rock then Z_calc=Zcr else Z_calc=H_rock) = " + Format(Z_calc, "0.00") + " m" + vbCrLf
                ResultText = ResultText + "dZ = Z_calc/10 = " + Format(dZ, "0.00") + " m" + vbCrLf
                ResultText = ResultText + "Es = 1.2*(1/Sqrt(B*L))*(E_mod*10^3)/(1-Pois^2) = " + Format(Es, "0") + " KN/m3" + vbCrLf
                ResultText = ResultText + vbCrLf

                ResultText = ResultText + "For i = 0 to 9" + vbCrLf
                ResultText = ResultText + "Zcal(i) = (i*dZ)+(dZ/2)" + vbCrLf
                ResultText = ResultText + "sig(i) = ((B*L)/((B+Zcal(i))*(L+Zcal(i))))*S_mean" + vbCrLf
                ResultText = ResultText + "sett(i) = (sig(i)*dZ)/Es" + vbCrLf
                ResultText = ResultText + vbCrLf

                ResultText = ResultText + "Zcal(i)           sig(i)           sett(i)" + vbCrLf
                ResultText = ResultText + "(m)           (KPa)           (m)" + vbCrLf
                ' Writes the ten layer rows in depth order from the arrays Settelment filled.
                ' Columns are separated by fixed runs of spaces, not padded to a width.
                For i As Integer = 0 To 9
                    ResultText = ResultText + Format(Zcal(i), "0.00") + "           " + Format(sig(i), "0.00") + "           " + Format(sett(i), "0.0000") + vbCrLf
                Next i
                ResultText = ResultText + vbCrLf
                ResultText = ResultText + "Συνολική καθίζηση θεμελίου : S_sett = " + Format(S_sett, "0.0000") + " m" + vbCrLf
                ResultText = ResultText + vbCrLf
        End Select

    End Sub

    ''' <summary>
    ''' Rebuilds ResultText from empty, then appends sections according to ChecksIndex. Codes 1, 2,
    ''' 3 and the combinations 12, 13, 23 and 123 write the input section, then bearing (1), sliding
    ''' (2) and settlement (3) as their digits name. Code 101 writes only the inputs, 102 to 104
    ''' write one section each, and 113, 114, 124 and 224 write two or three sections without
    ''' inputs. Any unlisted code, including 0, leaves ResultText empty.
    ''' </summary>
    Public Sub ResultTextCalc()
        ' Clearing first makes each call replace the previous report rather than extend it.
        ResultText = ""
        Select Case ChecksIndex
            Case 0

            Case 1
                ResultTextInputParameters()
                ResultTextBearingCapacity()
            Case 2
                ResultTextInputParameters()
                ResultTextSlidingCheck()
            Case 3
                ResultTextInputParameters()
                ResultTextSettelment()
            Case 12
                ResultTextInputParameters()
                ResultTextBearingCapacity()
                ResultTextSlidingCheck()
            Case 13
                ResultTextInputParameters()
                ResultTextBearingCapacity()
                ResultTextSettelment()
            Case 23
                ResultTextInputParameters()
                ResultTextSlidingCheck()
                ResultTextSettelment()
            Case 123
                ResultTextInputParameters()
                ResultTextBearingCapacity()
                ResultTextSlidingCheck()
                ResultTextSettelment()

            Case 101
                ResultTextInputParameters()
            Case 102
                ResultTextBearingCapacity()
            Case 103
                ResultTextSlidingCheck()
            Case 104
                ResultTextSettelment()
            Case 113
                ResultTextBearingCapacity()
                ResultTextSlidingCheck()
            Case 114
                ResultTextBearingCapacity()
                ResultTextSettelment()
            Case 124
                ResultTextSlidingCheck()
                ResultTextSettelment()
            Case 224
                ResultTextBearingCapacity()
                ResultTextSlidingCheck()
                ResultTextSettelment()
        End Select

    End Sub
#End Region

    ''' <summary>
    ''' Runs the full sequence in dependency order: effective size, bearing stress, bearing factor
    ''' (which sets S_mean), sliding, settlement (which reads S_mean), then the report. Calling a
    ''' report routine on its own prints whatever the fields last held.
    ''' </summary>
    Public Sub TOTAL()

        calc_Effective_Forces()
        calc_bearing_capasity()
        calc_bearingCapacity_SF()
        calc_sliding_SF()
        Settelment()
        ' Runs last so every printed field holds this run's results.
        ResultTextCalc()

    End Sub


End Module
