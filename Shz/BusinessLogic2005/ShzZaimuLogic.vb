' Reads and writes per-client tables through data-access objects, split into an Ippan path and a
' Kani path. Each public method builds an ArrayList of objects used through ShzDacInterface. The
' Get methods call SelectInfo on each one and merge the results into one DataSet. The Set methods
' call DeleteInfo and then InsertInfo on each one inside a single SQL transaction. Every call is
' keyed by the caller's UserContextData: office ID, the client's NaibuID and the subsystem
' version. List order is the order in which tables are read or rewritten, and the Set variants
' differ mainly in which objects they list.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Shz.DataAccess2005
Imports Jalnorex.Ixvorio.Framework.Attribute


''' <summary>
''' Holds no fields of its own, so every method builds fresh DAC instances for each call and nothing
''' is shared between calls.
''' </summary>
Public Class ShzZaimuLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

#Region "１．一般課税プロジェクトのテーブル出力メソッド"

    ''' <summary>
    ''' Returns one DataSet holding every Ippan-side table that the 33 listed DACs return for the
    ''' user's office and client, across the unprefixed, 8per, V272, 10Per, VR030 and VR051 families
    ''' together. Nothing is written; the DACs are only asked to read.
    ''' </summary>
    Public Function GetShzTableIppan(ByVal userContext As Framework.Data.UserContextData) As DataSet

        '出力するデータを格納するリストを作成する
        Dim arr As New System.Collections.ArrayList()

        '出力するデータを追加する
        With arr
            ' List order is merge order: when two DACs return a table with the same name, the
            ' later result is merged into the table the earlier one created in ds.
            .Add(New ShzKomonsakiInfoDac())
            .Add(New ShzKazeiUriageDac())
            .Add(New ShzKazeiShiireDac())
            .Add(New ShzFhyo2IppanDac())
            .Add(New ShzShinkokushoIppanDac())
            .Add(New ShzBaseDac())
            .Add(New Shz8perFhyo1IppanDac())
            .Add(New Shz8perFhyo2IppanDac())
            .Add(New Shz8perFhyo2_2IppanDac())
            .Add(New Shz8perShinkokushoIppanDac())
            .Add(New ShzV272Fhyo1IppanDac())
            .Add(New ShzV272Fhyo2IppanDac())
            .Add(New ShzV272Fhyo2_2IppanDac())
            .Add(New ShzV272ShinkokushoIppanDac())
            .Add(New ShzV272TokuKazeiShiireDac())
            .Add(New Shz10PerFhyo1_1IppanDac())
            .Add(New Shz10PerFhyo1_2IppanDac())
            .Add(New Shz10PerFhyo2_1IppanDac())
            .Add(New Shz10PerFhyo2_2IppanDac())
            .Add(New Shz10PerShinkokushoIppanDac())
            .Add(New Shz10PerKazeihyojunDac())
            .Add(New Shz10PerT05x01xDac())
            .Add(New Shz10PerT05x02xDac())
            .Add(New Shz10PerT05x03xDac())
            .Add(New ShzVR030Fhyo1_3IppanDac())
            .Add(New ShzVR030Fhyo2_1IppanDac())
            .Add(New ShzVR030Fhyo2_2IppanDac())
            .Add(New ShzVR030Fhyo2_3IppanDac())
            .Add(New ShzVR051ShinkokushoIppanDac())
            .Add(New ShzVR051Fhyo2_1IppanDac())
            .Add(New ShzVR051Fhyo2_2IppanDac())
            .Add(New ShzVR051Fhyo2_3IppanDac())
            .Add(New ShzVR051Fhyo6xDac())
        End With

        '出力するデータをリストから取り出す
        Dim ds As New DataSet
        For Each dac As ShzDacInterface In arr
            ' SelectInfo gets Nothing in the two positions where DeleteInfo and InsertInfo take
            ' the connection and transaction, so no transaction opened by this class covers the
            ' reads. DataSet.Merge adds tables that ds does not yet hold and folds same-named
            ' tables together, matching rows by primary key when one is defined.
            ds.Merge(dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion))
        Next

        'データをマージする再に足りない情報を補完する
        '売上税額集計（付表2_一般用）の行コードの計算
        If ds.Tables("T_ShzFhyo2Ippan").Rows.Count > 0 Then
            ' Only the first row is touched, and only after every merge, so the returned row shows
            ' False for both flags whatever the stored row held; the change is made in memory and
            ' nothing is written back here.
            ds.Tables("T_ShzFhyo2Ippan").Rows(0)("Fhyo2Kingaku20Kbn") = False
            ds.Tables("T_ShzFhyo2Ippan").Rows(0)("Fhyo2Kingaku21Kbn") = False
        End If

        Return ds

    End Function

    ''' <summary>
    ''' Kani counterpart of GetShzTableIppan: the same read-and-merge loop over its own 24 DACs,
    ''' with no adjustment after the merge, so the returned tables are exactly the merged DAC
    ''' results.
    ''' </summary>
    Public Function GetShzTableKani(ByVal userContext As Framework.Data.UserContextData) As DataSet

        '出力するデータを格納するリストを作成する
        Dim arr As New System.Collections.ArrayList()

        '出力するデータを追加する
        With arr
            .Add(New ShzKomonsakiInfoDac())
            .Add(New ShzKazeiUriageDac())
            .Add(New ShzKazeiShiireDac())
            .Add(New ShzFhyo5KaniDac())
            .Add(New ShzShinkokushoKaniDac())
            .Add(New ShzBaseDac())
            .Add(New Shz8perFhyo4KaniDac())
            .Add(New Shz8perFhyo5KaniDac())
            .Add(New Shz8perFhyo5_2KaniDac())
            .Add(New Shz8perShinkokushoKaniDac())
            .Add(New Shz6ShuFhyo5KaniDac())
            .Add(New Shz6ShuFhyo5_2KaniDac())
            .Add(New Shz6ShuShinkokushoKaniDac())
            .Add(New Shz10PerKazeihyojunDac())
            .Add(New Shz10PerFhyo4_1KaniDac())
            .Add(New Shz10PerFhyo4_2KaniDac())
            .Add(New Shz10PerFhyo5_1KaniDac())
            .Add(New Shz10PerFhyo5_2KaniDac())
            .Add(New Shz10PerShinkokushoKaniDac())
            .Add(New Shz10PerT05x01xDac())
            .Add(New ShzVR030Fhyo4_3KaniDac())
            .Add(New ShzVR030Fhyo5_3KaniDac())
            .Add(New ShzVR051ShinkokushoKaniDac())
            .Add(New ShzVR051Fhyo6xDac())
        End With

        '出力するデータをリストから取り出す
        Dim ds As New DataSet
        For Each dac As ShzDacInterface In arr
            ' Same read pattern as the Ippan getter: Nothing for connection and transaction, and
            ' one Merge per DAC in list order.
            ds.Merge(dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion))
        Next

        Return ds

    End Function

    ''' <summary>
    ''' Rewrites the unprefixed Ippan tables from ds. For each listed DAC, DeleteInfo and then
    ''' InsertInfo are called with the same office and client keys, all inside one transaction so
    ''' that either every step commits or none does.
    ''' </summary>
    Public Sub SetShzTableIppan(ByVal userContext As Framework.Data.UserContextData, ByVal ds As DataSet)
        '出力先のインスタンスを格納するリストを作成する
        Dim arr As New System.Collections.ArrayList()

        '出力先のインスタンスをリストに追加する
        With arr
            ' T_ShzBaseコア部分はその操作元以外では更新されません。
            ' ここでも、出力すべきテーブル・データを含むときのみ、
            ' 既存データを更新するようにしておきます。
            If ds.Tables("T_ShzBase") IsNot Nothing Then
                ' The test is whether ds contains the table at all, not how many rows it has. A
                ' T_ShzBase table with zero rows still sends ShzBaseDac through its delete and
                ' insert, while a ds without the table leaves ShzBaseDac out of the list.
                .Add(New ShzBaseDac())
            End If
            .Add(New ShzFhyo2IppanDac())
            .Add(New ShzShinkokushoIppanDac())
        End With

        'トランザクション開始
        Using conn As SqlClient.SqlConnection = Framework.DataAccess.Connection.Create("Pap05DB")
            ' BeginTransaction needs an open connection, so the connection found under the name
            ' Pap05DB is opened first.
            conn.Open()

            ' One transaction spans every DAC in the list, so their changes commit together or not
            ' at all.
            Using tran As System.Data.SqlClient.SqlTransaction = conn.BeginTransaction()

                Try
                    'テーブルへのデータ出力
                    For Each dac As ShzDacInterface In arr
                        ' Delete precedes insert for each DAC, and both run on conn and tran. DACs
                        ' are handled one after another in list order: with three entries, the
                        ' base table is rewritten first, then ShzFhyo2IppanDac's, then
                        ' ShzShinkokushoIppanDac's last.
                        dac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, conn, tran, userContext.SubSystemVersion)
                        dac.InsertInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, ds, conn, tran, userContext.SubSystemVersion)
                    Next
                    'コミット
                    tran.Commit()
                Catch ex As Exception
                    ' Example: if ShzShinkokushoIppanDac.InsertInfo throws, the rollback undoes
                    ' its own delete plus the deletes and inserts already done for the first two
                    ' DACs, and the exception then reaches the caller.
                    tran.Rollback()
                    'エラーは上位層へという、例外ポリシー
                    Throw ex
                End Try
            End Using
        End Using

    End Sub

    ''' <summary>
    ''' Kani counterpart of SetShzTableIppan, with the same transaction and the same conditional
    ''' base logic; it rewrites ShzFhyo5KaniDac and ShzShinkokushoKaniDac after the optional
    ''' ShzBaseDac.
    ''' </summary>
    Public Sub SetShzTableKani(ByVal userContext As Framework.Data.UserContextData, ByVal ds As DataSet)
        '出力先のインスタンスを格納するリストを作成する
        Dim arr As New System.Collections.ArrayList()

        '出力先のインスタンスをリストに追加する
        With arr
            ' T_ShzBaseコア部分はその操作元以外では更新されません。
            ' ここでも、出力すべきテーブル・データを含むときのみ、
            ' 既存データを更新するようにしておきます。
            If ds.Tables("T_ShzBase") IsNot Nothing Then
                ' Same presence test as the Ippan setter: without a T_ShzBase table in ds the list
                ' holds two DACs, otherwise three, with the base one first.
                .Add(New ShzBaseDac())
            End If
            .Add(New ShzFhyo5KaniDac())
            .Add(New ShzShinkokushoKaniDac())
        End With

        'トランザクション開始
        Using conn As SqlClient.SqlConnection = Framework.DataAccess.Connection.Create("Pap05DB")
            conn.Open()

            Using tran As System.Data.SqlClient.SqlTransaction = conn.BeginTransaction()

                Try
                    'テーブルへのデータ出力
                    For Each dac As ShzDacInterface In arr
                        dac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, conn, tran, userContext.SubSystemVersion)
                        dac.InsertInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, ds, conn, tran, userContext.SubSystemVersion)
                    Next
                    'コミット
                    tran.Commit()
                Catch ex As Exception
                    tran.Rollback()
                    'エラーは上位層へという、例外ポリシー
                    Throw ex
                End Try
            End Using
        End Using

    End Sub

    ''' <summary>
    ''' Rewrites the 8per Ippan tables. Unlike the two setters above, this one adds ShzBaseDac
    ''' without checking ds for T_ShzBase, so the base table always goes through DeleteInfo and
    ''' InsertInfo here.
    ''' </summary>
    Public Sub SetShz8PerTableIppan(ByVal userContext As Framework.Data.UserContextData, ByVal ds As DataSet)
        '出力先のインスタンスを格納するリストを作成する
        Dim arr As New System.Collections.ArrayList()

        '出力先のインスタンスをリストに追加する
        With arr
            .Add(New ShzBaseDac())
            .Add(New Shz8perFhyo1IppanDac())
            .Add(New Shz8perFhyo2IppanDac())
            .Add(New Shz8perFhyo2_2IppanDac())
            .Add(New Shz8perShinkokushoIppanDac())
        End With

        'トランザクション開始
        Using conn As SqlClient.SqlConnection = Framework.DataAccess.Connection.Create("Pap05DB")
            conn.Open()

            Using tran As System.Data.SqlClient.SqlTransaction = conn.BeginTransaction()

                Try
                    'テーブルへのデータ出力
                    For Each dac As ShzDacInterface In arr
                        dac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, conn, tran, userContext.SubSystemVersion)
                        dac.InsertInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, ds, conn, tran, userContext.SubSystemVersion)
                    Next
                    'コミット
                    tran.Commit()
                Catch ex As Exception
                    tran.Rollback()
                    'エラーは上位層へという、例外ポリシー
                    Throw ex
                End Try
            End Using
        End Using

    End Sub

    ''' <summary>
    ''' Kani 8per setter: the same unconditional ShzBaseDac and transaction loop as
    ''' SetShz8PerTableIppan, run over the 8per Kani DACs.
    ''' </summary>
    Public Sub SetShz8PerTableKani(ByVal userContext As Framework.Data.UserContextData, ByVal ds As DataSet)
        '出力先のインスタンスを格納するリストを作成する
        Dim arr As New System.Collections.ArrayList()

        '出力先のインスタンスをリストに追加する
        With arr
            .Add(New ShzBaseDac())
            .Add(New Shz8perFhyo4KaniDac())
            .Add(New Shz8perFhyo5KaniDac())
            .Add(New Shz8perFhyo5_2KaniDac())
            .Add(New Shz8perShinkokushoKaniDac())
        End With

        'トランザクション開始
        Using conn As SqlClient.SqlConnection = Framework.DataAccess.Connection.Create("Pap05DB")
            conn.Open()

            Using tran As System.Data.SqlClient.SqlTransaction = conn.BeginTransaction()

                Try
                    'テーブルへのデータ出力
                    For Each dac As ShzDacInterface In arr
                        dac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, conn, tran, userContext.SubSystemVersion)
                        dac.InsertInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, ds, conn, tran, userContext.SubSystemVersion)
                    Next
                    'コミット
                    tran.Commit()
                Catch ex As Exception
                    tran.Rollback()
                    'エラーは上位層へという、例外ポリシー
                    Throw ex
                End Try
            End Using
        End Using

    End Sub

    ''' <summary>
    ''' Uses the same transaction pattern as the other inline setters. Its list mixes families,
    ''' reusing Shz8perFhyo4KaniDac alongside the 6Shu DACs.
    ''' </summary>
    Public Sub SetShz6ShuTableKani(ByVal userContext As Framework.Data.UserContextData, ByVal ds As DataSet)
        '出力先のインスタンスを格納するリストを作成する
        Dim arr As New System.Collections.ArrayList()

        '出力先のインスタンスをリストに追加する
        With arr
            .Add(New ShzBaseDac())
            .Add(New Shz8perFhyo4KaniDac())
            .Add(New Shz6ShuFhyo5KaniDac())
            .Add(New Shz6ShuFhyo5_2KaniDac())
            .Add(New Shz6ShuShinkokushoKaniDac())
        End With

        'トランザクション開始
        Using conn As SqlClient.SqlConnection = Framework.DataAccess.Connection.Create("Pap05DB")
            conn.Open()

            Using tran As System.Data.SqlClient.SqlTransaction = conn.BeginTransaction()

                Try
                    'テーブルへのデータ出力
                    For Each dac As ShzDacInterface In arr
                        dac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, conn, tran, userContext.SubSystemVersion)
                        dac.InsertInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, ds, conn, tran, userContext.SubSystemVersion)
                    Next
                    'コミット
                    tran.Commit()
                Catch ex As Exception
                    tran.Rollback()
                    'エラーは上位層へという、例外ポリシー
                    Throw ex
                End Try
            End Using
        End Using

    End Sub

    ''' <summary>
    ''' V272 Ippan setter. It lists five V272 DACs after the base one, ending with
    ''' ShzV272TokuKazeiShiireDac; this class has no V272 Kani setter.
    ''' </summary>
    Public Sub SetShzV272TableIppan(ByVal userContext As Framework.Data.UserContextData, ByVal ds As DataSet)
        '出力先のインスタンスを格納するリストを作成する
        Dim arr As New System.Collections.ArrayList()

        '出力先のインスタンスをリストに追加する
        With arr
            .Add(New ShzBaseDac())
            .Add(New ShzV272Fhyo1IppanDac())
            .Add(New ShzV272Fhyo2IppanDac())
            .Add(New ShzV272Fhyo2_2IppanDac())
            .Add(New ShzV272ShinkokushoIppanDac())
            .Add(New ShzV272TokuKazeiShiireDac())
        End With

        'トランザクション開始
        Using conn As SqlClient.SqlConnection = Framework.DataAccess.Connection.Create("Pap05DB")
            conn.Open()

            Using tran As System.Data.SqlClient.SqlTransaction = conn.BeginTransaction()

                Try
                    'テーブルへのデータ出力
                    For Each dac As ShzDacInterface In arr
                        dac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, conn, tran, userContext.SubSystemVersion)
                        dac.InsertInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, ds, conn, tran, userContext.SubSystemVersion)
                    Next
                    'コミット
                    tran.Commit()
                Catch ex As Exception
                    tran.Rollback()
                    'エラーは上位層へという、例外ポリシー
                    Throw ex
                End Try
            End Using
        End Using

    End Sub

    ''' <summary>
    ''' 10Per Ippan setter. It only builds the DAC list and hands the transactional
    ''' delete-and-insert work to SetShzTable, as do all the setters below it.
    ''' </summary>
    Public Sub SetShz10PerTableIppan(ByVal userContext As Framework.Data.UserContextData, ByVal ds As DataSet)
        '出力先のインスタンスを格納するリストを作成する
        Dim arr As New System.Collections.ArrayList()

        '出力先のインスタンスをリストに追加する
        With arr
            .Add(New ShzBaseDac())
            .Add(New Shz10PerFhyo1_1IppanDac())
            .Add(New Shz10PerFhyo1_2IppanDac())
            .Add(New Shz10PerFhyo2_1IppanDac())
            .Add(New Shz10PerFhyo2_2IppanDac())
            .Add(New Shz10PerShinkokushoIppanDac())
            .Add(New Shz10PerKazeihyojunDac())
            .Add(New Shz10PerT05x01xDac())
            .Add(New Shz10PerT05x02xDac())
            .Add(New Shz10PerT05x03xDac())
        End With

        ' SetShzTable walks this list in order, so ShzBaseDac is rewritten first and
        ' Shz10PerT05x03xDac last.
        SetShzTable(userContext, ds, arr)
    End Sub

    ''' <summary>
    ''' 10Per Kani list. Shz10PerKazeihyojunDac and Shz10PerT05x01xDac also appear in the 10Per
    ''' Ippan list, so either setter deletes and reinserts through those two DACs.
    ''' </summary>
    Public Sub SetShz10PerTableKani(ByVal userContext As Framework.Data.UserContextData, ByVal ds As DataSet)
        '出力先のインスタンスを格納するリストを作成する
        Dim arr As New System.Collections.ArrayList()

        '出力先のインスタンスをリストに追加する
        With arr
            .Add(New ShzBaseDac())
            .Add(New Shz10PerKazeihyojunDac())
            .Add(New Shz10PerFhyo4_1KaniDac())
            .Add(New Shz10PerFhyo4_2KaniDac())
            .Add(New Shz10PerFhyo5_1KaniDac())
            .Add(New Shz10PerFhyo5_2KaniDac())
            .Add(New Shz10PerShinkokushoKaniDac())
            .Add(New Shz10PerT05x01xDac())
        End With

        SetShzTable(userContext, ds, arr)
    End Sub

    ''' <summary>
    ''' The VR030 Ippan list reuses the 10Per DACs for Fhyo1_1, Fhyo1_2, Shinkokusho, Kazeihyojun
    ''' and the T05x tables. It swaps in VR030 DACs for the Fhyo2 tables and adds
    ''' ShzVR030Fhyo1_3IppanDac.
    ''' </summary>
    Public Sub SetShzVR030TableIppan(ByVal userContext As Framework.Data.UserContextData, ByVal ds As DataSet)
        '出力先のインスタンスを格納するリストを作成する
        Dim arr As New System.Collections.ArrayList()

        '出力先のインスタンスをリストに追加する
        With arr
            .Add(New ShzBaseDac())
            .Add(New Shz10PerFhyo1_1IppanDac())
            .Add(New Shz10PerFhyo1_2IppanDac())
            .Add(New ShzVR030Fhyo1_3IppanDac())
            .Add(New ShzVR030Fhyo2_1IppanDac())
            .Add(New ShzVR030Fhyo2_2IppanDac())
            .Add(New ShzVR030Fhyo2_3IppanDac())
            .Add(New Shz10PerShinkokushoIppanDac())
            .Add(New Shz10PerKazeihyojunDac())
            .Add(New Shz10PerT05x01xDac())
            .Add(New Shz10PerT05x02xDac())
            .Add(New Shz10PerT05x03xDac())
        End With

        SetShzTable(userContext, ds, arr)
    End Sub

    ''' <summary>
    ''' VR030 Kani list: the 10Per Kani DACs plus ShzVR030Fhyo4_3KaniDac and ShzVR030Fhyo5_3KaniDac,
    ''' each placed right after the 10Per DACs that share its Fhyo number.
    ''' </summary>
    Public Sub SetShzVR030TableKani(ByVal userContext As Framework.Data.UserContextData, ByVal ds As DataSet)
        '出力先のインスタンスを格納するリストを作成する
        Dim arr As New System.Collections.ArrayList()

        '出力先のインスタンスをリストに追加する
        With arr
            .Add(New ShzBaseDac())
            .Add(New Shz10PerKazeihyojunDac())
            .Add(New Shz10PerFhyo4_1KaniDac())
            .Add(New Shz10PerFhyo4_2KaniDac())
            .Add(New ShzVR030Fhyo4_3KaniDac())
            .Add(New Shz10PerFhyo5_1KaniDac())
            .Add(New Shz10PerFhyo5_2KaniDac())
            .Add(New ShzVR030Fhyo5_3KaniDac())
            .Add(New Shz10PerShinkokushoKaniDac())
            .Add(New Shz10PerT05x01xDac())
        End With

        SetShzTable(userContext, ds, arr)
    End Sub

    ''' <summary>
    ''' The VR051 Ippan list keeps the 10Per and VR030 DACs for the Fhyo1 tables and uses VR051 DACs
    ''' for Fhyo2, Fhyo6x and Shinkokusho. It lists Shz10PerT05x01xDac and Shz10PerT05x02xDac but
    ''' not Shz10PerT05x03xDac.
    ''' </summary>
    Public Sub SetShzVR051TableIppan(ByVal userContext As Framework.Data.UserContextData, ByVal ds As DataSet)
        '出力先のインスタンスを格納するリストを作成する
        Dim arr As New System.Collections.ArrayList()

        '出力先のインスタンスをリストに追加する
        With arr
            .Add(New ShzBaseDac())
            .Add(New Shz10PerFhyo1_1IppanDac())
            .Add(New Shz10PerFhyo1_2IppanDac())
            .Add(New ShzVR030Fhyo1_3IppanDac())
            .Add(New ShzVR051Fhyo2_1IppanDac())
            .Add(New ShzVR051Fhyo2_2IppanDac())
            .Add(New ShzVR051Fhyo2_3IppanDac())
            .Add(New ShzVR051Fhyo6xDac())
            .Add(New ShzVR051ShinkokushoIppanDac())
            .Add(New Shz10PerKazeihyojunDac())
            .Add(New Shz10PerT05x01xDac())
            .Add(New Shz10PerT05x02xDac())
        End With

        SetShzTable(userContext, ds, arr)
    End Sub

    ''' <summary>
    ''' VR051 Kani list: the VR030 Kani set with ShzVR051ShinkokushoKaniDac in place of the 10Per
    ''' one, plus ShzVR051Fhyo6xDac, which the VR051 Ippan list also uses.
    ''' </summary>
    Public Sub SetShzVR051TableKani(ByVal userContext As Framework.Data.UserContextData, ByVal ds As DataSet)
        '出力先のインスタンスを格納するリストを作成する
        Dim arr As New System.Collections.ArrayList()

        '出力先のインスタンスをリストに追加する
        With arr
            .Add(New ShzBaseDac())
            .Add(New Shz10PerKazeihyojunDac())
            .Add(New Shz10PerFhyo4_1KaniDac())
            .Add(New Shz10PerFhyo4_2KaniDac())
            .Add(New ShzVR030Fhyo4_3KaniDac())
            .Add(New Shz10PerFhyo5_1KaniDac())
            .Add(New Shz10PerFhyo5_2KaniDac())
            .Add(New ShzVR030Fhyo5_3KaniDac())
            .Add(New ShzVR051Fhyo6xDac())
            .Add(New ShzVR051ShinkokushoKaniDac())
            .Add(New Shz10PerT05x01xDac())
        End With

        SetShzTable(userContext, ds, arr)
    End Sub

    ''' <summary>
    ''' Shared body for the list-based setters: opens the Pap05DB connection, starts one
    ''' transaction, and for each DAC in dacs calls DeleteInfo then InsertInfo with the office ID,
    ''' the client's NaibuID and the subsystem version. Any exception rolls back the work of every
    ''' DAC and is rethrown; otherwise all changes commit together. An empty dacs list commits a
    ''' transaction that did nothing.
    ''' </summary>
    Private Sub SetShzTable(ByVal userContext As Framework.Data.UserContextData, ByVal ds As DataSet, ByVal dacs As System.Collections.ArrayList)
        'トランザクション開始
        Using conn As SqlClient.SqlConnection = Framework.DataAccess.Connection.Create("Pap05DB")
            conn.Open()

            Using tran As System.Data.SqlClient.SqlTransaction = conn.BeginTransaction()

                Try
                    'テーブルへのデータ出力
                    For Each dac As ShzDacInterface In dacs
                        ' The whole ds goes to every DAC; which of its tables a DAC uses is
                        ' decided inside InsertInfo.
                        dac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, conn, tran, userContext.SubSystemVersion)
                        dac.InsertInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, ds, conn, tran, userContext.SubSystemVersion)
                    Next
                    'コミット
                    tran.Commit()
                Catch ex As Exception
                    ' Rollback runs before the exception leaves the method, so a caller that
                    ' catches it finds none of this call's deletes or inserts committed for any
                    ' DAC in the list.
                    tran.Rollback()
                    'エラーは上位層へという、例外ポリシー
                    Throw ex
                Finally
                    tran.Dispose()
                End Try
            End Using
        End Using

    End Sub
#End Region

End Class
