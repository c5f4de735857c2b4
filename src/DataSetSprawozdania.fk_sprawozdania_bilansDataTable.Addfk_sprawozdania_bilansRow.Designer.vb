Partial Public Class DataSetSprawozdania
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fk_sprawozdania_bilansDataTable
        Inherits Global.System.Data.TypedTableBase(Of fk_sprawozdania_bilansRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addfk_sprawozdania_bilansRow( _
                    ByVal p1_naglowek As String,  _
                    ByVal p1_Akt_AI1 As Decimal,  _
                    ByVal p1_Akt_AI2 As Decimal,  _
                    ByVal p1_Akt_AI3 As Decimal,  _
                    ByVal p1_Akt_AI4 As Decimal,  _
                    ByVal p1_Akt_AII1a As Decimal,  _
                    ByVal p1_Akt_AII1b As Decimal,  _
                    ByVal p1_Akt_AII1c As Decimal,  _
                    ByVal p1_Akt_AII1d As Decimal,  _
                    ByVal p1_Akt_AII1e As Decimal,  _
                    ByVal p1_Akt_AII2 As Decimal,  _
                    ByVal p1_Akt_AII3 As Decimal,  _
                    ByVal p1_Akt_AIII1 As Decimal,  _
                    ByVal p1_Akt_AIII2 As Decimal,  _
                    ByVal p1_Akt_AIV1 As Decimal,  _
                    ByVal p1_Akt_AIV2 As Decimal,  _
                    ByVal p1_Akt_AIV3a1 As Decimal,  _
                    ByVal p1_Akt_AIV3a2 As Decimal,  _
                    ByVal p1_Akt_AIV3a3 As Decimal,  _
                    ByVal p1_Akt_AIV3a4 As Decimal,  _
                    ByVal p1_Akt_AIV3b1 As Decimal,  _
                    ByVal p1_Akt_AIV3b2 As Decimal,  _
                    ByVal p1_Akt_AIV3b3 As Decimal,  _
                    ByVal p1_Akt_AIV3b4 As Decimal,  _
                    ByVal p1_Akt_AIV4 As Decimal,  _
                    ByVal p1_Akt_AV1 As Decimal,  _
                    ByVal p1_Akt_AV2 As Decimal,  _
                    ByVal p1_Akt_BI1 As Decimal,  _
                    ByVal p1_Akt_BI2 As Decimal,  _
                    ByVal p1_Akt_BI3 As Decimal,  _
                    ByVal p1_Akt_BI4 As Decimal,  _
                    ByVal p1_Akt_BI5 As Decimal,  _
                    ByVal p1_Akt_BII1a1 As Decimal,  _
                    ByVal p1_Akt_BII1a2 As Decimal,  _
                    ByVal p1_Akt_BII1b As Decimal,  _
                    ByVal p1_Akt_BII2a1 As Decimal,  _
                    ByVal p1_Akt_BII2a2 As Decimal,  _
                    ByVal p1_Akt_BII2b As Decimal,  _
                    ByVal p1_Akt_BII2c As Decimal,  _
                    ByVal p1_Akt_BII2d As Decimal,  _
                    ByVal p1_Akt_BIII1a1 As Decimal,  _
                    ByVal p1_Akt_BIII1a2 As Decimal,  _
                    ByVal p1_Akt_BIII1a3 As Decimal,  _
                    ByVal p1_Akt_BIII1a4 As Decimal,  _
                    ByVal p1_Akt_BIII1b1 As Decimal,  _
                    ByVal p1_Akt_BIII1b2 As Decimal,  _
                    ByVal p1_Akt_BIII1b3 As Decimal,  _
                    ByVal p1_Akt_BIII1b4 As Decimal,  _
                    ByVal p1_Akt_BIII1c1 As Decimal,  _
                    ByVal p1_Akt_BIII1c2 As Decimal,  _
                    ByVal p1_Akt_BIII1c3 As Decimal,  _
                    ByVal p1_Akt_BIII2 As Decimal,  _
                    ByVal p1_Akt_BIV As Decimal,  _
                    ByVal p1_Pas_AI As Decimal,  _
                    ByVal p1_Pas_AII As Decimal,  _
                    ByVal p1_Pas_AIII As Decimal,  _
                    ByVal p1_Pas_AIV As Decimal,  _
                    ByVal p1_Pas_AV As Decimal,  _
                    ByVal p1_Pas_AVI As Decimal,  _
                    ByVal p1_Pas_AVII As Decimal,  _
                    ByVal p1_Pas_AVIII As Decimal,  _
                    ByVal p1_Pas_AIX As Decimal,  _
                    ByVal p1_Pas_BI1 As Decimal,  _
                    ByVal p1_Pas_BI2a As Decimal,  _
                    ByVal p1_Pas_BI2b As Decimal,  _
                    ByVal p1_Pas_BI3a As Decimal,  _
                    ByVal p1_Pas_BI3b As Decimal,  _
                    ByVal p1_Pas_BII1 As Decimal,  _
                    ByVal p1_Pas_BII2a As Decimal,  _
                    ByVal p1_Pas_BII2b As Decimal,  _
                    ByVal p1_Pas_BII2c As Decimal,  _
                    ByVal p1_Pas_BII2d As Decimal,  _
                    ByVal p1_Pas_BIII1a1 As Decimal,  _
                    ByVal p1_Pas_BIII1a2 As Decimal,  _
                    ByVal p1_Pas_BIII1b As Decimal,  _
                    ByVal p1_Pas_BIII2a As Decimal,  _
                    ByVal p1_Pas_BIII2b As Decimal,  _
                    ByVal p1_Pas_BIII2c As Decimal,  _
                    ByVal p1_Pas_BIII2d1 As Decimal,  _
                    ByVal p1_Pas_BIII2d2 As Decimal,  _
                    ByVal p1_Pas_BIII2e As Decimal,  _
                    ByVal p1_Pas_BIII2f As Decimal,  _
                    ByVal p1_Pas_BIII2g As Decimal,  _
                    ByVal p1_Pas_BIII2h As Decimal,  _
                    ByVal p1_Pas_BIII2i As Decimal,  _
                    ByVal p1_Pas_BIII3 As Decimal,  _
                    ByVal p1_Pas_BIV1 As Decimal,  _
                    ByVal p1_Pas_BIV2a As Decimal,  _
                    ByVal p1_Pas_BIV2b As Decimal,  _
                    ByVal p1_Akt_AIV3a As Decimal,  _
                    ByVal p1_Akt_AIV3b As Decimal,  _
                    ByVal p1_Akt_BII1a As Decimal,  _
                    ByVal p1_Akt_BII2a As Decimal,  _
                    ByVal p1_Akt_BIII1a As Decimal,  _
                    ByVal p1_Akt_BIII1b As Decimal,  _
                    ByVal p1_Akt_BIII1c As Decimal,  _
                    ByVal p1_Pas_BIII1a As Decimal,  _
                    ByVal p1_Pas_BIII2d As Decimal,  _
                    ByVal p1_Akt_AII1 As Decimal,  _
                    ByVal p1_Akt_AIV3 As Decimal,  _
                    ByVal p1_Akt_BII1 As Decimal,  _
                    ByVal p1_Akt_BII2 As Decimal,  _
                    ByVal p1_Akt_BIII1 As Decimal,  _
                    ByVal p1_Pas_BI2 As Decimal,  _
                    ByVal p1_Pas_BI3 As Decimal,  _
                    ByVal p1_Pas_BII2 As Decimal,  _
                    ByVal p1_Pas_BIII1 As Decimal,  _
                    ByVal p1_Pas_BIII2 As Decimal,  _
                    ByVal p1_Pas_BIV2 As Decimal,  _
                    ByVal p1_Akt_AI As Decimal,  _
                    ByVal p1_Akt_AII As Decimal,  _
                    ByVal p1_Akt_AIII As Decimal,  _
                    ByVal p1_Akt_AIV As Decimal,  _
                    ByVal p1_Akt_AV As Decimal,  _
                    ByVal p1_Akt_BI As Decimal,  _
                    ByVal p1_Akt_BII As Decimal,  _
                    ByVal p1_Akt_BIII As Decimal,  _
                    ByVal p1_Pas_BI As Decimal,  _
                    ByVal p1_Pas_BII As Decimal,  _
                    ByVal p1_Pas_BIII As Decimal,  _
                    ByVal p1_Pas_BIV As Decimal,  _
                    ByVal p1_Akt_A As Decimal,  _
                    ByVal p1_Akt_B As Decimal,  _
                    ByVal p1_Pas_A As Decimal,  _
                    ByVal p1_Pas_B As Decimal,  _
                    ByVal p1_Akt As Decimal,  _
                    ByVal p1_Pas As Decimal,  _
                    ByVal p1_Roznica As Decimal,  _
                    ByVal p2_naglowek As String,  _
                    ByVal p2_Akt_AI1 As Decimal,  _
                    ByVal p2_Akt_AI2 As Decimal,  _
                    ByVal p2_Akt_AI3 As Decimal,  _
                    ByVal p2_Akt_AI4 As Decimal,  _
                    ByVal p2_Akt_AII1a As Decimal,  _
                    ByVal p2_Akt_AII1b As Decimal,  _
                    ByVal p2_Akt_AII1c As Decimal,  _
                    ByVal p2_Akt_AII1d As Decimal,  _
                    ByVal p2_Akt_AII1e As Decimal,  _
                    ByVal p2_Akt_AII2 As Decimal,  _
                    ByVal p2_Akt_AII3 As Decimal,  _
                    ByVal p2_Akt_AIII1 As Decimal,  _
                    ByVal p2_Akt_AIII2 As Decimal,  _
                    ByVal p2_Akt_AIV1 As Decimal,  _
                    ByVal p2_Akt_AIV2 As Decimal,  _
                    ByVal p2_Akt_AIV3a1 As Decimal,  _
                    ByVal p2_Akt_AIV3a2 As Decimal,  _
                    ByVal p2_Akt_AIV3a3 As Decimal,  _
                    ByVal p2_Akt_AIV3a4 As Decimal,  _
                    ByVal p2_Akt_AIV3b1 As Decimal,  _
                    ByVal p2_Akt_AIV3b2 As Decimal,  _
                    ByVal p2_Akt_AIV3b3 As Decimal,  _
                    ByVal p2_Akt_AIV3b4 As Decimal,  _
                    ByVal p2_Akt_AIV4 As Decimal,  _
                    ByVal p2_Akt_AV1 As Decimal,  _
                    ByVal p2_Akt_AV2 As Decimal,  _
                    ByVal p2_Akt_BI1 As Decimal,  _
                    ByVal p2_Akt_BI2 As Decimal,  _
                    ByVal p2_Akt_BI3 As Decimal,  _
                    ByVal p2_Akt_BI4 As Decimal,  _
                    ByVal p2_Akt_BI5 As Decimal,  _
                    ByVal p2_Akt_BII1a1 As Decimal,  _
                    ByVal p2_Akt_BII1a2 As Decimal,  _
                    ByVal p2_Akt_BII1b As Decimal,  _
                    ByVal p2_Akt_BII2a1 As Decimal,  _
                    ByVal p2_Akt_BII2a2 As Decimal,  _
                    ByVal p2_Akt_BII2b As Decimal,  _
                    ByVal p2_Akt_BII2c As Decimal,  _
                    ByVal p2_Akt_BII2d As Decimal,  _
                    ByVal p2_Akt_BIII1a1 As Decimal,  _
                    ByVal p2_Akt_BIII1a2 As Decimal,  _
                    ByVal p2_Akt_BIII1a3 As Decimal,  _
                    ByVal p2_Akt_BIII1a4 As Decimal,  _
                    ByVal p2_Akt_BIII1b1 As Decimal,  _
                    ByVal p2_Akt_BIII1b2 As Decimal,  _
                    ByVal p2_Akt_BIII1b3 As Decimal,  _
                    ByVal p2_Akt_BIII1b4 As Decimal,  _
                    ByVal p2_Akt_BIII1c1 As Decimal,  _
                    ByVal p2_Akt_BIII1c2 As Decimal,  _
                    ByVal p2_Akt_BIII1c3 As Decimal,  _
                    ByVal p2_Akt_BIII2 As Decimal,  _
                    ByVal p2_Akt_BIV As Decimal,  _
                    ByVal p2_Pas_AI As Decimal,  _
                    ByVal p2_Pas_AII As Decimal,  _
                    ByVal p2_Pas_AIII As Decimal,  _
                    ByVal p2_Pas_AIV As Decimal,  _
                    ByVal p2_Pas_AV As Decimal,  _
                    ByVal p2_Pas_AVI As Decimal,  _
                    ByVal p2_Pas_AVII As Decimal,  _
                    ByVal p2_Pas_AVIII As Decimal,  _
                    ByVal p2_Pas_AIX As Decimal,  _
                    ByVal p2_Pas_BI1 As Decimal,  _
                    ByVal p2_Pas_BI2a As Decimal,  _
                    ByVal p2_Pas_BI2b As Decimal,  _
                    ByVal p2_Pas_BI3a As Decimal,  _
                    ByVal p2_Pas_BI3b As Decimal,  _
                    ByVal p2_Pas_BII1 As Decimal,  _
                    ByVal p2_Pas_BII2a As Decimal,  _
                    ByVal p2_Pas_BII2b As Decimal,  _
                    ByVal p2_Pas_BII2c As Decimal,  _
                    ByVal p2_Pas_BII2d As Decimal,  _
                    ByVal p2_Pas_BIII1a1 As Decimal,  _
                    ByVal p2_Pas_BIII1a2 As Decimal,  _
                    ByVal p2_Pas_BIII1b As Decimal,  _
                    ByVal p2_Pas_BIII2a As Decimal,  _
                    ByVal p2_Pas_BIII2b As Decimal,  _
                    ByVal p2_Pas_BIII2c As Decimal,  _
                    ByVal p2_Pas_BIII2d1 As Decimal,  _
                    ByVal p2_Pas_BIII2d2 As Decimal,  _
                    ByVal p2_Pas_BIII2e As Decimal,  _
                    ByVal p2_Pas_BIII2f As Decimal,  _
                    ByVal p2_Pas_BIII2g As Decimal,  _
                    ByVal p2_Pas_BIII2h As Decimal,  _
                    ByVal p2_Pas_BIII2i As Decimal,  _
                    ByVal p2_Pas_BIII3 As Decimal,  _
                    ByVal p2_Pas_BIV1 As Decimal,  _
                    ByVal p2_Pas_BIV2a As Decimal,  _
                    ByVal p2_Pas_BIV2b As Decimal,  _
                    ByVal p2_Akt_AIV3a As Decimal,  _
                    ByVal p2_Akt_AIV3b As Decimal,  _
                    ByVal p2_Akt_BII1a As Decimal,  _
                    ByVal p2_Akt_BII2a As Decimal,  _
                    ByVal p2_Akt_BIII1a As Decimal,  _
                    ByVal p2_Akt_BIII1b As Decimal,  _
                    ByVal p2_Akt_BIII1c As Decimal,  _
                    ByVal p2_Pas_BIII1a As Decimal,  _
                    ByVal p2_Pas_BIII2d As Decimal,  _
                    ByVal p2_Akt_AII1 As Decimal,  _
                    ByVal p2_Akt_AIV3 As Decimal,  _
                    ByVal p2_Akt_BII1 As Decimal,  _
                    ByVal p2_Akt_BII2 As Decimal,  _
                    ByVal p2_Akt_BIII1 As Decimal,  _
                    ByVal p2_Pas_BI2 As Decimal,  _
                    ByVal p2_Pas_BI3 As Decimal,  _
                    ByVal p2_Pas_BII2 As Decimal,  _
                    ByVal p2_Pas_BIII1 As Decimal,  _
                    ByVal p2_Pas_BIII2 As Decimal,  _
                    ByVal p2_Pas_BIV2 As Decimal,  _
                    ByVal p2_Akt_AI As Decimal,  _
                    ByVal p2_Akt_AII As Decimal,  _
                    ByVal p2_Akt_AIII As Decimal,  _
                    ByVal p2_Akt_AIV As Decimal,  _
                    ByVal p2_Akt_AV As Decimal,  _
                    ByVal p2_Akt_BI As Decimal,  _
                    ByVal p2_Akt_BII As Decimal,  _
                    ByVal p2_Akt_BIII As Decimal,  _
                    ByVal p2_Pas_BI As Decimal,  _
                    ByVal p2_Pas_BII As Decimal,  _
                    ByVal p2_Pas_BIII As Decimal,  _
                    ByVal p2_Pas_BIV As Decimal,  _
                    ByVal p2_Akt_A As Decimal,  _
                    ByVal p2_Akt_B As Decimal,  _
                    ByVal p2_Pas_A As Decimal,  _
                    ByVal p2_Pas_B As Decimal,  _
                    ByVal p2_Akt As Decimal,  _
                    ByVal p2_Pas As Decimal,  _
                    ByVal p2_Roznica As Decimal) As fk_sprawozdania_bilansRow
            Dim rowfk_sprawozdania_bilansRow As fk_sprawozdania_bilansRow = CType(Me.NewRow,fk_sprawozdania_bilansRow)
            Dim columnValuesArray() As Object = New Object() {p1_naglowek, p1_Akt_AI1, p1_Akt_AI2, p1_Akt_AI3, p1_Akt_AI4, p1_Akt_AII1a, p1_Akt_AII1b, p1_Akt_AII1c, p1_Akt_AII1d, p1_Akt_AII1e, p1_Akt_AII2, p1_Akt_AII3, p1_Akt_AIII1, p1_Akt_AIII2, p1_Akt_AIV1, p1_Akt_AIV2, p1_Akt_AIV3a1, p1_Akt_AIV3a2, p1_Akt_AIV3a3, p1_Akt_AIV3a4, p1_Akt_AIV3b1, p1_Akt_AIV3b2, p1_Akt_AIV3b3, p1_Akt_AIV3b4, p1_Akt_AIV4, p1_Akt_AV1, p1_Akt_AV2, p1_Akt_BI1, p1_Akt_BI2, p1_Akt_BI3, p1_Akt_BI4, p1_Akt_BI5, p1_Akt_BII1a1, p1_Akt_BII1a2, p1_Akt_BII1b, p1_Akt_BII2a1, p1_Akt_BII2a2, p1_Akt_BII2b, p1_Akt_BII2c, p1_Akt_BII2d, p1_Akt_BIII1a1, p1_Akt_BIII1a2, p1_Akt_BIII1a3, p1_Akt_BIII1a4, p1_Akt_BIII1b1, p1_Akt_BIII1b2, p1_Akt_BIII1b3, p1_Akt_BIII1b4, p1_Akt_BIII1c1, p1_Akt_BIII1c2, p1_Akt_BIII1c3, p1_Akt_BIII2, p1_Akt_BIV, p1_Pas_AI, p1_Pas_AII, p1_Pas_AIII, p1_Pas_AIV, p1_Pas_AV, p1_Pas_AVI, p1_Pas_AVII, p1_Pas_AVIII, p1_Pas_AIX, p1_Pas_BI1, p1_Pas_BI2a, p1_Pas_BI2b, p1_Pas_BI3a, p1_Pas_BI3b, p1_Pas_BII1, p1_Pas_BII2a, p1_Pas_BII2b, p1_Pas_BII2c, p1_Pas_BII2d, p1_Pas_BIII1a1, p1_Pas_BIII1a2, p1_Pas_BIII1b, p1_Pas_BIII2a, p1_Pas_BIII2b, p1_Pas_BIII2c, p1_Pas_BIII2d1, p1_Pas_BIII2d2, p1_Pas_BIII2e, p1_Pas_BIII2f, p1_Pas_BIII2g, p1_Pas_BIII2h, p1_Pas_BIII2i, p1_Pas_BIII3, p1_Pas_BIV1, p1_Pas_BIV2a, p1_Pas_BIV2b, p1_Akt_AIV3a, p1_Akt_AIV3b, p1_Akt_BII1a, p1_Akt_BII2a, p1_Akt_BIII1a, p1_Akt_BIII1b, p1_Akt_BIII1c, p1_Pas_BIII1a, p1_Pas_BIII2d, p1_Akt_AII1, p1_Akt_AIV3, p1_Akt_BII1, p1_Akt_BII2, p1_Akt_BIII1, p1_Pas_BI2, p1_Pas_BI3, p1_Pas_BII2, p1_Pas_BIII1, p1_Pas_BIII2, p1_Pas_BIV2, p1_Akt_AI, p1_Akt_AII, p1_Akt_AIII, p1_Akt_AIV, p1_Akt_AV, p1_Akt_BI, p1_Akt_BII, p1_Akt_BIII, p1_Pas_BI, p1_Pas_BII, p1_Pas_BIII, p1_Pas_BIV, p1_Akt_A, p1_Akt_B, p1_Pas_A, p1_Pas_B, p1_Akt, p1_Pas, p1_Roznica, p2_naglowek, p2_Akt_AI1, p2_Akt_AI2, p2_Akt_AI3, p2_Akt_AI4, p2_Akt_AII1a, p2_Akt_AII1b, p2_Akt_AII1c, p2_Akt_AII1d, p2_Akt_AII1e, p2_Akt_AII2, p2_Akt_AII3, p2_Akt_AIII1, p2_Akt_AIII2, p2_Akt_AIV1, p2_Akt_AIV2, p2_Akt_AIV3a1, p2_Akt_AIV3a2, p2_Akt_AIV3a3, p2_Akt_AIV3a4, p2_Akt_AIV3b1, p2_Akt_AIV3b2, p2_Akt_AIV3b3, p2_Akt_AIV3b4, p2_Akt_AIV4, p2_Akt_AV1, p2_Akt_AV2, p2_Akt_BI1, p2_Akt_BI2, p2_Akt_BI3, p2_Akt_BI4, p2_Akt_BI5, p2_Akt_BII1a1, p2_Akt_BII1a2, p2_Akt_BII1b, p2_Akt_BII2a1, p2_Akt_BII2a2, p2_Akt_BII2b, p2_Akt_BII2c, p2_Akt_BII2d, p2_Akt_BIII1a1, p2_Akt_BIII1a2, p2_Akt_BIII1a3, p2_Akt_BIII1a4, p2_Akt_BIII1b1, p2_Akt_BIII1b2, p2_Akt_BIII1b3, p2_Akt_BIII1b4, p2_Akt_BIII1c1, p2_Akt_BIII1c2, p2_Akt_BIII1c3, p2_Akt_BIII2, p2_Akt_BIV, p2_Pas_AI, p2_Pas_AII, p2_Pas_AIII, p2_Pas_AIV, p2_Pas_AV, p2_Pas_AVI, p2_Pas_AVII, p2_Pas_AVIII, p2_Pas_AIX, p2_Pas_BI1, p2_Pas_BI2a, p2_Pas_BI2b, p2_Pas_BI3a, p2_Pas_BI3b, p2_Pas_BII1, p2_Pas_BII2a, p2_Pas_BII2b, p2_Pas_BII2c, p2_Pas_BII2d, p2_Pas_BIII1a1, p2_Pas_BIII1a2, p2_Pas_BIII1b, p2_Pas_BIII2a, p2_Pas_BIII2b, p2_Pas_BIII2c, p2_Pas_BIII2d1, p2_Pas_BIII2d2, p2_Pas_BIII2e, p2_Pas_BIII2f, p2_Pas_BIII2g, p2_Pas_BIII2h, p2_Pas_BIII2i, p2_Pas_BIII3, p2_Pas_BIV1, p2_Pas_BIV2a, p2_Pas_BIV2b, p2_Akt_AIV3a, p2_Akt_AIV3b, p2_Akt_BII1a, p2_Akt_BII2a, p2_Akt_BIII1a, p2_Akt_BIII1b, p2_Akt_BIII1c, p2_Pas_BIII1a, p2_Pas_BIII2d, p2_Akt_AII1, p2_Akt_AIV3, p2_Akt_BII1, p2_Akt_BII2, p2_Akt_BIII1, p2_Pas_BI2, p2_Pas_BI3, p2_Pas_BII2, p2_Pas_BIII1, p2_Pas_BIII2, p2_Pas_BIV2, p2_Akt_AI, p2_Akt_AII, p2_Akt_AIII, p2_Akt_AIV, p2_Akt_AV, p2_Akt_BI, p2_Akt_BII, p2_Akt_BIII, p2_Pas_BI, p2_Pas_BII, p2_Pas_BIII, p2_Pas_BIV, p2_Akt_A, p2_Akt_B, p2_Pas_A, p2_Pas_B, p2_Akt, p2_Pas, p2_Roznica}
            rowfk_sprawozdania_bilansRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowfk_sprawozdania_bilansRow)
            Return rowfk_sprawozdania_bilansRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As fk_sprawozdania_bilansDataTable = CType(MyBase.Clone,fk_sprawozdania_bilansDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New fk_sprawozdania_bilansDataTable()
        End Function
        
    End Class
    
End Class
