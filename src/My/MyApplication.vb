' Sets up a Serilog file logger, registers process-exit and unhandled-exception handlers, then
' uses the first command-line argument to choose the transaction code, database name and
' application name for the run. Main must call InitializeLogger before anything else so that every
' later Serilog.Log call, including the startup message, is written to the file.
Imports Serilog
Imports System.IO
Namespace My


    Partial Friend Class MyApplication
        Public Property NamaAplikasi As String
        ''' <summary>
        ''' Shared, so other code can read it without an instance. It stays Nothing until Main runs
        ''' the Select Case.
        ''' </summary>
        Public Shared Property KodeTransaksi As String
        Public Shared Property Database As String

        ' Inisialisasi Serilog saat aplikasi dimulai
        Private Shared Sub InitializeLogger()
            Dim logDirectory = IO.Path.Combine(System.Windows.Forms.Application.StartupPath, "AppsFolder", "logs")
            ' Ensures the logs folder exists before the file sink is built. The call does nothing
            ' if the folder is already there.
            Directory.CreateDirectory(logDirectory)
            Dim logFileName = IO.Path.Combine(logDirectory, $"{DateTime.Now:yyyy-MM-dd}.logs")

            Dim logger = New LoggerConfiguration() _
                .MinimumLevel.Information() _
                .WriteTo.File(logFileName, rollingInterval:=RollingInterval.Day,
                          outputTemplate:="{Timestamp:yyyy-MM-dd HH:mm:ss.fff zzz} [{Level:u3}] {Message:lj}{NewLine}{Exception}") _
                    .CreateLogger()

            ' Replaces the global static logger so all Serilog.Log calls write to this file.
            Serilog.Log.Logger = logger
        End Sub

        ' Mengatur flush pada keluaran Serilog ketika aplikasi berhenti
        Private Shared Sub OnProcessExit(sender As Object, e As EventArgs)
            ' Flushes buffered events so the last log entries aren't lost at shutdown.
            Serilog.Log.CloseAndFlush()
        End Sub

        Public Sub Main()
            InitializeLogger()
            ' Memastikan logger ditutup dengan benar ketika aplikasi berhenti
            AddHandler AppDomain.CurrentDomain.ProcessExit, AddressOf OnProcessExit
            ' Menangkap dan mencatat pengecualian yang tidak tertangani
            AddHandler AppDomain.CurrentDomain.UnhandledException, AddressOf OnUnhandledException

            Dim arg As String
            If My.Application.CommandLineArgs.Count = 0 Then
                ' "SSS" matches no Case below, so it falls through to Case Else.
                arg = "SSS" ' Default value if no argument is passed
            Else
                arg = My.Application.CommandLineArgs(0)
            End If
            Select Case arg
                Case "MA"
                    NamaAplikasi = "Maju Bersama Jaya"
                    KodeTransaksi = "MA"
                    Database = "muda_abadi_sentosa"
                Case "DA"
                    NamaAplikasi = "Karya Lestari Makmur"
                    KodeTransaksi = "DA"
                    Database = "damai_abadi_sentosa"
                Case "SS"
                    NamaAplikasi = "CV ObdaRel"
                    KodeTransaksi = "SS"
                    Database = "obdarel_cv"
                ' Same values as "SS", so any unrecognized argument, including the "SSS" default,
                ' gets the SS settings.
                Case Else
                    NamaAplikasi = "CV ObdaRel"
                    KodeTransaksi = "SS"
                    Database = "obdarel_cv"
            End Select
            Serilog.Log.Information("Application started for database {Database} with application {Application}", Database, NamaAplikasi)

        End Sub
        Private Shared Sub OnUnhandledException(sender As Object, args As UnhandledExceptionEventArgs)
            ' ExceptionObject can be a non-Exception object, so TryCast is used and the fallback
            ' logs the raw object instead.
            Dim ex = TryCast(args.ExceptionObject, Exception)
            If ex IsNot Nothing Then
                Serilog.Log.Fatal(ex, "Unhandled exception occurred")
            Else
                Serilog.Log.Fatal("Unhandled exception occurred: {ExceptionObject}", args.ExceptionObject)
            End If
        End Sub
    End Class

End Namespace
