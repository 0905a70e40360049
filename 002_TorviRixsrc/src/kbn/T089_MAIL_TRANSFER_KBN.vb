' Builds three code/label tables in the same way. Each method starts a new KbnDataSet and adds a
' blank entry when allflg is True. For lang "1" or "2" it then adds identical Japanese-labelled
' entries, and for any other value it adds nothing. lang is tested with Equals, so a Nothing value
' throws a NullReferenceException before any lang-specific entries are added.
Imports TorviRix.src.util
Namespace kbn
Public Class T089_MAIL_TRANSFER_KBN
    Private kbnUtil As SetKbnUtil = New SetKbnUtil


    Overloads Function SetSEND_STS(ByVal allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim kbndr As KbnDataSet = New KbnDataSet
        If allflg = True Then kbndr = kbnUtil.setKbn("", "", kbndr)

        If lang.Equals("1") Then
            kbndr = kbnUtil.setKbn("1", "作成中", kbndr)
            kbndr = kbnUtil.setKbn("2", "配信待ち", kbndr)
            kbndr = kbnUtil.setKbn("3", "配信中", kbndr)
            kbndr = kbnUtil.setKbn("4", "配信済", kbndr)
            ' Codes jump from 4 to 9 for the failed-send status, so the status codes are not a
            ' contiguous range.
            kbndr = kbnUtil.setKbn("9", "配信NG", kbndr)
        ElseIf lang.Equals("2") Then
            kbndr = kbnUtil.setKbn("1", "作成中", kbndr)
            kbndr = kbnUtil.setKbn("2", "配信待ち", kbndr)
            kbndr = kbnUtil.setKbn("3", "配信中", kbndr)
            kbndr = kbnUtil.setKbn("4", "配信済", kbndr)
            kbndr = kbnUtil.setKbn("9", "配信NG", kbndr)
        ElseIf lang.Equals("3") Then

        End If

        Return kbndr.KBN

    End Function

    Overloads Function SetRES_CREATE_KBN(ByVal allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim kbndr As KbnDataSet = New KbnDataSet
        If allflg = True Then kbndr = kbnUtil.setKbn("", "", kbndr)

        If lang.Equals("1") Then
            ' The label for entry 1 says a reservation record with STS=OK is created and the
            ' inquiry status is set to processed. This method only supplies that text and does not
            ' perform the action.
            kbndr = kbnUtil.setKbn("1", "予約記録 (STS=OK) を作成し、問合せSTSを「処理済」へ", kbndr)
            kbndr = kbnUtil.setKbn("2", "落選 (問合せSTSは「落選」)", kbndr)
            kbndr = kbnUtil.setKbn("3", "入金期限前日の配信予定時間", kbndr)
        ElseIf lang.Equals("2") Then
            kbndr = kbnUtil.setKbn("1", "予約記録 (STS=OK) を作成し、問合せSTSを「処理済」へ", kbndr)
            kbndr = kbnUtil.setKbn("2", "落選 (問合せSTSは「落選」)", kbndr)
            kbndr = kbnUtil.setKbn("3", "入金期限前日の配信予定時間", kbndr)
        ElseIf lang.Equals("3") Then

        End If

        Return kbndr.KBN

    End Function

    Overloads Function SetRECEIPT_LIMIT_KBN(ByVal allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim kbndr As KbnDataSet = New KbnDataSet
        If allflg = True Then kbndr = kbnUtil.setKbn("", "", kbndr)

        If lang.Equals("1") Then
            ' The entries describe what a deadline is counted from: after the reservation, before
            ' departure, or a fixed value.
            kbndr = kbnUtil.setKbn("1", "予約後", kbndr)
            kbndr = kbnUtil.setKbn("2", "出発前", kbndr)
            kbndr = kbnUtil.setKbn("3", "固定値", kbndr)

        ElseIf lang.Equals("2") Then
            kbndr = kbnUtil.setKbn("1", "予約後", kbndr)
            kbndr = kbnUtil.setKbn("2", "出発前", kbndr)
            kbndr = kbnUtil.setKbn("3", "固定値", kbndr)
        ElseIf lang.Equals("3") Then

        End If

        Return kbndr.KBN

    End Function


End Class
End Namespace
