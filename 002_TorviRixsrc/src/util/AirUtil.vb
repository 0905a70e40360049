' Maps an airline's two-character carrier code to its alliance group. It returns a parenthesised
' alliance name, "(LCC)" for a listed low-cost carrier, or "非加盟" for any code not in the lists.
Option Strict On

Namespace util
    Public Class AirUtil

        Public Function getAlience(ByVal CARRIER_CD As String) As String

            ' Each group is a single comma-separated string that is searched as text rather than
            ' split into items.
            Dim strStarAllianceCarrierCd = "JP,LO,A3,LH,AC,SK,CA,ZH,NZ,SQ,NH,SA,OZ,JJ,AV,TP,SN,TG,CM,TK,OU,UA,MS,US,ET,BR,LX,OS"
            Dim strOneWorldCarrierCd = "AB,JL,AA,LA,BA,MH,CX,QF,AY,RJ,IB,S7"
            Dim strSkyTeamCarrierCd = "SU,DL,AR,KQ,AM,KL,UX,KE,AF,ME,AZ,SV,CI,RO,MU,MF,CZ,VN,OK"
            Dim strLCCCarrierCd = "0B,3K,3L,3O,4O,4U,5H,5J,6E,7C,7G,8B,8J,8L,9C,AB,AK,AQ,B6,BC,BL,BV,BX,C6,D7,DD,DS,DX,DY,E5,F9,FD,FN,FR,FY,FZ,G4,G8,G9,GE,GK,GR,HD,HO,HV,IT,IX,J9,JE,JQ,JT,JW,LJ,LS,LZ,ML,MM,MN,NK,NM,NO,OD,OX,PC,PH,QD,QG,QS,QZ,RQ,S2,SG,SI,ST,SY,T3,TO,TT,TW,TZ,U2,UO,V7,VB,VE,VF,VJ,VX,VY,W6,WH,WN,WS,X3,XQ,XT,XW,XY,Y4,ZB,ZE,ZS,ZV,XJ"

            ' "AB" appears in both the oneworld and LCC lists. Because oneworld is tested first,
            ' it returns "(ワンワールド)". A Nothing code matches no list.
            Dim strCd = "," & CARRIER_CD & ","
            ' Wrapping both the list and the code in commas makes only whole entries match: "LH"
            ' becomes ",LH," and is found, while "H" becomes ",H," and is not. The match is
            ' case-sensitive, so "lh" returns "非加盟".
            If ("," & strStarAllianceCarrierCd & ",").Contains(strCd) Then
                Return "(スターアライアンス)"
            ElseIf ("," & strOneWorldCarrierCd & ",").Contains(strCd) Then
                Return "(ワンワールド)"
            ElseIf ("," & strSkyTeamCarrierCd & ",").Contains(strCd) Then
                Return "(スカイチーム)"
            ElseIf ("," & strLCCCarrierCd & ",").Contains(strCd) Then
                Return "(LCC)"
            Else
                Return "非加盟"
            End If

        End Function

    End Class
End Namespace
