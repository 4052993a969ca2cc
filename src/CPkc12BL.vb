' Values that only the main form uses: calculation values, DIN tables and input slots.
Module CPkc12BL

    ''' <summary>
    ''' bSet_L2_Auto: when False, Berechnung caps dPKC_ltN at dPKC_l2 before it computes anything.
    ''' </summary>
    Public bdW_changed As Boolean
    Public bdW_EditMode As Boolean
    ''' <summary>
    ''' When True, Berechnung, PKC_Copy and PKC_Print return at once, so results, clipboard and
    ''' printout stay as they were.
    ''' </summary>
    Public bExpired As Boolean
    Public bPFL_Old As Boolean
    Public bSet_L2_Auto As Boolean
    ''' <summary>
    ''' Berechnung returns without calculating until this is True.
    ''' </summary>
    Public bStartLoadFinished As Boolean
    Public bUpdateCheck_manuell As Boolean
    Public bUpdateCheck_ShowMessage As Boolean
    Public dPFL_Old As Decimal
    Public dPKC_alphaN As Decimal
    Public dPKC_alphaW As Decimal
    Public dPKC_AnzahlPF As Decimal
    Public dPKC_b As Decimal
    Public dPKC_cB As Decimal
    Public dPKC_dW As Decimal
    Public dPKC_FnN As Decimal
    Public dPKC_FnW As Decimal
    Public dPKC_FuN As Decimal
    Public dPKC_FuW As Decimal
    Public dPKC_h As Decimal
    Public dPKC_l2 As Decimal
    ''' <summary>
    ''' A zero hub contact length ends Berechnung, because the hub pressure divides by it.
    ''' </summary>
    Public dPKC_ltN As Decimal
    Public dPKC_ltW As Decimal
    Public dPKC_Mt As Decimal
    Public dPKC_MtNmax As Decimal
    Public dPKC_MtWmax As Decimal
    Public dPKC_NT2 As Decimal
    Public dPKC_PFL As Decimal
    Public dPKC_PvorhN As Decimal
    Public dPKC_PvorhW As Decimal
    Public dPKC_Pzul_Nabe As Decimal
    ''' <summary>
    ''' Berechnung sets each zone value to the smaller of dPKC_Pzul_PF and the shaft or hub value,
    ''' so dPKC_Pzul_PF 300 with a hub value of 250 leaves 250.
    ''' </summary>
    Public dPKC_Pzul_Nabenzone As Decimal
    Public dPKC_Pzul_PF As Decimal
    Public dPKC_Pzul_Welle As Decimal
    Public dPKC_Pzul_Wellenzone As Decimal
    Public dPKC_r1 As Decimal
    Public dPKC_rN As Decimal
    Public dPKC_rW As Decimal
    Public dPKC_SN As Decimal
    Public dPKC_SW As Decimal
    Public dPKC_tN As Decimal
    Public dPKC_Tragfaktor As Decimal
    Public dPKC_tW As Decimal
    Public dPKC_WL1 As Decimal
    Public dPKC_WT1 As Decimal
    ''' <summary>
    ''' Scratch ratio (b/2)/r, used first for the shaft angle and then overwritten for the hub
    ''' angle.
    ''' </summary>
    Public dZwErg As Decimal
    Public iDateDiff As Integer
    Public iPF_Dim1_Anz As Integer
    Public iPF_Dim2_Anz As Integer
    Public iPF_Dim3_Anz As Integer
    Public iPF_DimIndex As Integer
    Public iPFL_Field_Anz As Integer
    ''' <summary>
    ''' Input_Check sets this, and any value above 0 stops Berechnung before the results change.
    ''' </summary>
    Public iPKC_ErrNr As Integer
    ''' <summary>
    ''' PKC_Copy picks labels by offset: sLX_InputLabel(3 + iRB_PFAnz), (5 + iRB_PFForm) and (7 +
    ''' iRB_PFDINBl).
    ''' </summary>
    Public iRB_PFAnz As Integer
    Public iRB_PFDINBl As Integer
    Public iRB_PFForm As Integer
    Public iRB_PFL As Integer
    Public iSeite As Integer
    Public iSeitenAnz As Integer
    Public iVC_EndPos As Integer
    Public iVC_StartPos As Integer
    Public mDateDiff As Long
    ''' <summary>
    ''' The sPKC_ strings hold the table values that Fill_DG formats, rounded to iDec decimals while
    ''' iDec is below 7.
    ''' </summary>
    Public sPKC_alphaN As String = ""
    Public sPKC_alphaW As String = ""
    Public sPKC_FileNameFull As String = ""
    Public sPKC_FileNameShort As String = ""
    Public sPKC_FnN As String = ""
    Public sPKC_FnW As String = ""
    Public sPKC_FuN As String = ""
    Public sPKC_FuW As String = ""
    Public sPKC_ltN As String = ""
    Public sPKC_ltW As String = ""
    Public sPKC_MtNmax As String = ""
    Public sPKC_MtWmax As String = ""
    Public sPKC_PvorhN As String = ""
    Public sPKC_PvorhW As String = ""
    Public sPKC_Pzul_Nabe As String = ""
    Public sPKC_Pzul_Welle As String = ""
    Public sPKC_rN As String = ""
    Public sPKC_rW As String = ""
    Public sPKC_SN As String = ""
    Public sPKC_SW As String = ""
    Public sPKC_tN As String = ""
    Public sPKC_tW As String = ""
    Public sVC_Content As String = ""
    Public sVC_Version As String = ""
    Public sVC_VersionServer As String = ""
    ''' <summary>
    ''' Upper bounds are inclusive, so each table holds 100 rows of 12 values.
    ''' </summary>
    Public dPF_Dim1(99, 11) As Decimal
    Public dPF_Dim2(99, 11) As Decimal
    Public dPF_Dim3(99, 11) As Decimal
    ''' <summary>
    ''' 100 rows of 3 values each.
    ''' </summary>
    Public dPFL_Field(99, 2) As Decimal
    ''' <summary>
    ''' 29 slots, indices 0 to 28.
    ''' </summary>
    Public sInput(28) As String

End Module
