Imports System.ServiceProcess
Imports System.Data.Linq.Mapping
Imports WindowsApplication1.DrareNexLiveServer

Partial Public Class DrareNexLiveLinker
    Inherits System.ServiceProcess.ServiceBase

    ''' <summary>
    ''' Scans the ODBC data sources and runs an import for each one whose name starts with
    ''' "DrareNexSQL".
    ''' </summary>
    Private Sub Timer_Elapsed(sender As Object, e As System.Timers.ElapsedEventArgs) Handles Timer.Elapsed

        On Error GoTo MyEventLogError

        Dim hEnv As IntPtr 'VB ENV HANDLE
        Dim DsName As String
        Dim Ret As Integer
        Dim Desc As String
        Dim DsNameLen As Integer
        Dim DescLen As Integer
        Ret = SQLAllocEnv(hEnv)
        ' -1 is SQL_ERROR, and in that case no data source is scanned.
        If Not Ret = -1 Then
            Ret = 0
            ' The loop runs while SQLDataSources returns SQL_SUCCESS and stops on the first other
            ' result, including the end of the data source list.
            Do While Ret = SQL_SUCCESS

                ' The buffers are refilled on every call and must be at least as long as the 1024
                ' passed as their size.
                DsName = Space$(1024)
                Desc = Space$(1024)
                ' The first SQL_FETCH_NEXT call on a fresh environment returns the first data
                ' source, so the walk begins at the start of the list.
                Ret = SQLDataSources(hEnv, SQL_FETCH_NEXT, DsName, 1024, DsNameLen, Desc, 1024, DescLen)
                DsName = DsName.Trim()
                Desc = Desc.Trim()
                ' The length check keeps Substring from throwing on names shorter than the
                ' eleven-character "DrareNexSQL" prefix.
                If DsName.Length >= 11 Then
                    If DsName.Substring(0, 11) = "DrareNexSQL" Then
                        MMLEventLog.WriteEntry("DrareNex Live connected to DSN " + DsName + " version 2.00.0001")
                        RunImport(DsName)
                    End If
                End If

            Loop
            SQLFreeEnv(hEnv)
        End If

        ' This is reached only when no error was raised. The handler below logs and leaves without
        ' touching the timer.
        Timer.Enabled = True
        Exit Sub

MyEventLogError:
        MMLEventLog.WriteEntry("DrareNex Live error connecting to DSN " + DsName + " details: " + Err.Description)

    End Sub

    ''' <summary>
    ''' Two passes. First, local jobs not yet on the web service are uploaded. Then the server list
    ''' is fetched again, and each job where this mover holds a role is linked to a local job and
    ''' its sections exchanged. Any exception ends the pass and is logged, and changes already
    ''' made on either side stay.
    ''' </summary>
    Private Sub SynchronizeJob()
        'This procedure will help to ensure that uploaded jobs can be seen be all parties.
        'Once created onto the local database, jobs can be seen only by the originating mover. In order to synchronise, we will need to:
        '1) Upload jobs to the web service
        '2) Activate subletting jobs not created by their respective local movers on the web service.
        '3) Activate nominated destination agents on the web service.
        '4) Ensure jobs activated by head offices are synchronised back to their originating local databases

        'Providing that uploaded jobs already have complete data credentials, this operation should not have much a dependancy on
        'communicating to the web service as every local database will have a replica of the jobs listings table

        Try
            'Always start off by uploading data to the web web service that will provide data credentials for any subletting
            Dim JobsUploaded As List(Of JobSync) = JobUploadedOnServer() 'jobs already uploaded on the web service.
            'select from the local production database
            Dim localJobs As List(Of qryJobDetailsFull) = linq.LocalJobsToBeUploaded()
            Dim JobIDOriginAgent As New List(Of Integer)
            Dim uploaded As Boolean

            If Not IsNothing(localJobs) AndAlso localJobs.Count <> 0 Then
                For Each localJob In localJobs
                    JobIDOriginAgent.Add(localJob.JobID)
                    ' With no server list at all, every local job is uploaded.
                    If Not IsNothing(JobsUploaded) AndAlso JobsUploaded.Count <> 0 Then
                        uploaded = False
                        ' The local database may hold the job under any of the four roles, so a
                        ' match in any role column counts as already uploaded.
                        For Each subJob In JobsUploaded
                            'extract data imperative to synchronization.
                            If Not IsNothing(subJob.JobIDOrigin) AndAlso subJob.JobIDOrigin = localJob.JobID Then
                                uploaded = True
                                Exit For
                            ElseIf Not IsNothing(subJob.JobIDConsolidation) AndAlso subJob.JobIDConsolidation = localJob.JobID Then
                                uploaded = True
                                Exit For
                            ElseIf Not IsNothing(subJob.JobIDTransit) AndAlso subJob.JobIDTransit = localJob.JobID Then
                                uploaded = True
                                Exit For
                            ElseIf Not IsNothing(subJob.JobIDDestination) AndAlso subJob.JobIDDestination = localJob.JobID Then
                                uploaded = True
                                Exit For
                            End If
                        Next subJob

                        If Not uploaded Then UploadJobOnServer(localJob)
                    Else
                        'then upload
                        UploadJobOnServer(localJob)
                    End If
                Next
            End If

            'The web service should be updated by the time we run this area
            JobsUploaded = JobUploadedOnServer()
            ' Without a nonzero DrareNexCompanyID this mover cannot be matched to any role, so the
            ' second pass is skipped.
            Dim MoverID As tblCompany = linq.DrareNexCompanyIDGet()
            If Not IsNothing(MoverID) AndAlso Not IsNothing(MoverID.DrareNexCompanyID) AndAlso MoverID.DrareNexCompanyID <> 0 Then
                If Not IsNothing(JobsUploaded) AndAlso JobsUploaded.Count <> 0 Then
                    For Each SubJob In JobsUploaded
                        Dim JobID As Integer = 0
                        Dim LocalJob As qryJobDetailsFull
                        Dim OriginUpdated As Boolean = False
                        Dim ConsolidationUpdated As Boolean = False
                        Dim DestinationUpdated As Boolean = False

                        ' This is rebuilt for each server job, so it only stops a second local
                        ' insert when one mover holds several roles on that same job. Duplicate
                        ' entries do no harm because only Contains is used.
                        Dim UpdateList As New List(Of Nullable(Of Integer))

                        ' A null mover ID never matches, so roles not assigned on the server are
                        ' passed over.
                        If Not IsNothing(SubJob.MoverIDOrigin) AndAlso SubJob.MoverIDOrigin = MoverID.DrareNexCompanyID Then
                            If IsNothing(SubJob.JobIDOrigin) Then
                                Dim uploadedOriginJobID As Integer = 0

                                If Not IsNothing(UpdateList) AndAlso UpdateList.Count <> 0 Then
                                    'find out if this agent has been given a consolidation to work on
                                    'this one job
                                    If UpdateList.Contains(SubJob.MoverIDOrigin) = False Then
                                        uploadedOriginJobID = LocalJobInsert(SubJob)
                                        UpdateList.Add(SubJob.MoverIDOrigin)
                                    End If
                                Else
                                    uploadedOriginJobID = LocalJobInsert(SubJob)
                                    UpdateList.Add(SubJob.MoverIDOrigin)
                                End If

                                ' Zero means no insert happened in this block, either because an
                                ' earlier role already created the local job or because
                                ' LocalJobInsert returned 0. In that case the web service is not
                                ' sent a local ID.
                                If uploadedOriginJobID Then
                                    'attempt to update
                                    ws.JobIDOriginUpdate(SubJob.JobID, uploadedOriginJobID)
                                    ' The new local job stands for every role this mover holds on
                                    ' the server job, so each matching role column gets the same
                                    ' local JobID. The later role blocks then find the mover in
                                    ' UpdateList and skip inserting again.
                                    If SubJob.MoverIDConsolidation = MoverID.DrareNexCompanyID Then ws.JobIDConsolidationUpdate(SubJob.JobID, uploadedOriginJobID)
                                    If SubJob.MoverIDTransit = MoverID.DrareNexCompanyID Then ws.JobIDTransitUpdate(SubJob.JobID, uploadedOriginJobID)
                                    If SubJob.MoverIDDestination = MoverID.DrareNexCompanyID Then ws.JobIDDestinationUpdate(SubJob.JobID, uploadedOriginJobID)
                                End If
                                ' After an insert this reads the new job back. When no insert
                                ' happened here, the lookup is made with 0.
                                LocalJob = linq.LocalJobByJobID(uploadedOriginJobID)
                            Else
                                'assign job with local JobID
                                LocalJob = If(Not IsNothing(SubJob.JobIDOrigin), linq.LocalJobByJobID(SubJob.JobIDOrigin), Nothing)
                            End If

                            If Not IsNothing(LocalJob) Then
                                UploadedJobUpdateByOriginAgent(LocalJob)
                                UpdateList.Add(SubJob.MoverIDOrigin)
                                JobID = LocalJob.JobID
                                OriginUpdated = True
                            End If
                        End If

                        If Not IsNothing(SubJob.MoverIDConsolidation) AndAlso SubJob.MoverIDConsolidation = MoverID.DrareNexCompanyID Then
                            If IsNothing(SubJob.JobIDConsolidation) Then
                                Dim uploadedConsolidationJobID As Integer = 0

                                If Not IsNothing(UpdateList) AndAlso UpdateList.Count <> 0 Then
                                    'find out if this agent has been given a consolidation to work on
                                    'this one job
                                    If UpdateList.Contains(SubJob.MoverIDConsolidation) = False Then
                                        uploadedConsolidationJobID = LocalJobInsert(SubJob)
                                        UpdateList.Add(SubJob.MoverIDConsolidation)
                                    End If
                                Else
                                    uploadedConsolidationJobID = LocalJobInsert(SubJob)
                                    UpdateList.Add(SubJob.MoverIDConsolidation)
                                End If

                                If uploadedConsolidationJobID Then
                                    'attempt to update
                                    ws.JobIDConsolidationUpdate(SubJob.JobID, uploadedConsolidationJobID)
                                    If SubJob.MoverIDOrigin = MoverID.DrareNexCompanyID Then ws.JobIDOriginUpdate(SubJob.JobID, uploadedConsolidationJobID)
                                    If SubJob.MoverIDTransit = MoverID.DrareNexCompanyID Then ws.JobIDTransitUpdate(SubJob.JobID, uploadedConsolidationJobID)
                                    If SubJob.MoverIDDestination = MoverID.DrareNexCompanyID Then ws.JobIDDestinationUpdate(SubJob.JobID, uploadedConsolidationJobID)
                                End If
                                LocalJob = linq.LocalJobByJobID(uploadedConsolidationJobID)
                            Else
                                'assign job with local JobID
                                LocalJob = If(Not IsNothing(SubJob.JobIDConsolidation), linq.LocalJobByJobID(SubJob.JobIDConsolidation), Nothing)
                            End If

                            If Not IsNothing(LocalJob) Then
                                UploadedJobUpdateByConsolidatorAgent(LocalJob)
                                UpdateList.Add(SubJob.MoverIDConsolidation)
                                JobID = LocalJob.JobID
                                ConsolidationUpdated = True
                            End If
                        End If

                        If Not IsNothing(SubJob.MoverIDTransit) AndAlso SubJob.MoverIDTransit = MoverID.DrareNexCompanyID Then
                            If IsNothing(SubJob.JobIDTransit) Then
                                Dim uploadedTransitJobID As Integer = 0

                                If Not IsNothing(UpdateList) AndAlso UpdateList.Count <> 0 Then
                                    'find out if this agent has been given a consolidation to work on
                                    'this one job
                                    If UpdateList.Contains(SubJob.MoverIDTransit) = False Then
                                        uploadedTransitJobID = LocalJobInsert(SubJob)
                                        UpdateList.Add(SubJob.MoverIDTransit)
                                    End If
                                Else
                                    uploadedTransitJobID = LocalJobInsert(SubJob)
                                    UpdateList.Add(SubJob.MoverIDTransit)
                                End If

                                If uploadedTransitJobID Then
                                    'attempt to update
                                    ws.JobIDTransitUpdate(SubJob.JobID, uploadedTransitJobID)
                                    If SubJob.MoverIDOrigin = MoverID.DrareNexCompanyID Then ws.JobIDOriginUpdate(SubJob.JobID, uploadedTransitJobID)
                                    If SubJob.MoverIDConsolidation = MoverID.DrareNexCompanyID Then ws.JobIDConsolidationUpdate(SubJob.JobID, uploadedTransitJobID)
                                    If SubJob.MoverIDDestination = MoverID.DrareNexCompanyID Then ws.JobIDDestinationUpdate(SubJob.JobID, uploadedTransitJobID)
                                End If
                                LocalJob = linq.LocalJobByJobID(uploadedTransitJobID)
                            Else
                                'assign job with local JobID
                                LocalJob = If(Not IsNothing(SubJob.JobIDTransit), linq.LocalJobByJobID(SubJob.JobIDTransit), Nothing)
                            End If

                            ' Transit has no agent upload and no flag of its own. Only the local
                            ' JobID is taken, so the step below can still refresh the other
                            ' sections.
                            If Not IsNothing(LocalJob) Then
                                JobID = LocalJob.JobID
                            End If
                        End If

                        If Not IsNothing(SubJob.MoverIDDestination) AndAlso SubJob.MoverIDDestination = MoverID.DrareNexCompanyID Then
                            If IsNothing(SubJob.JobIDDestination) Then
                                Dim uploadedDestinationJobID As Integer = 0

                                If Not IsNothing(UpdateList) AndAlso UpdateList.Count <> 0 Then
                                    'find out if this agent has been given a consolidation to work on
                                    'this one job
                                    If UpdateList.Contains(SubJob.MoverIDDestination) = False Then
                                        uploadedDestinationJobID = LocalJobInsert(SubJob)
                                        UpdateList.Add(SubJob.MoverIDDestination)
                                    End If
                                Else
                                    uploadedDestinationJobID = LocalJobInsert(SubJob)
                                    UpdateList.Add(SubJob.MoverIDDestination)
                                End If

                                If uploadedDestinationJobID Then
                                    'attempt to update
                                    ws.JobIDDestinationUpdate(SubJob.JobID, uploadedDestinationJobID)
                                    If SubJob.MoverIDOrigin = MoverID.DrareNexCompanyID Then ws.JobIDOriginUpdate(SubJob.JobID, uploadedDestinationJobID)
                                    If SubJob.MoverIDConsolidation = MoverID.DrareNexCompanyID Then ws.JobIDConsolidationUpdate(SubJob.JobID, uploadedDestinationJobID)
                                    If SubJob.MoverIDTransit = MoverID.DrareNexCompanyID Then ws.JobIDTransitUpdate(SubJob.JobID, uploadedDestinationJobID)
                                End If
                                LocalJob = linq.LocalJobByJobID(uploadedDestinationJobID)
                            Else
                                'assign job with local JobID
                                LocalJob = If(Not IsNothing(SubJob.JobIDDestination), linq.LocalJobByJobID(SubJob.JobIDDestination), Nothing)
                            End If

                            If Not IsNothing(LocalJob) Then
                                UploadedJobUpdateByDestinationAgent(LocalJob)
                                UpdateList.Add(SubJob.MoverIDConsolidation)
                                JobID = LocalJob.JobID
                                DestinationUpdated = True
                            End If
                        End If

                        ' A nonzero JobID means at least one role resolved to a local job. Every
                        ' section this mover did not push up is then filled from the server copy.
                        ' For example, a mover that is origin only keeps its origin data and takes
                        ' consolidation and destination details from SubJob.
                        If JobID Then
                            If Not OriginUpdated Then linq.LocalJobUpdateByOriginAgent(JobID, SubJob)

                            If Not ConsolidationUpdated Then linq.LocalJobUpdateByConsolidatorAgent(JobID, SubJob)

                            If Not DestinationUpdated Then linq.LocalJobUpdateByDestinationAgent(JobID, SubJob)
                        End If

                    Next
                End If
            End If
        Catch ex As Exception
            MMLEventLog.WriteEntry("DrareNex Live error synchronising jobs details: " + ex.Message)
        End Try

    End Sub

End Class
