' Gives the whole process one shared object that holds the data-provider factory, two connection
' strings and two database-name fields. The object is built the first time the class is used. Its
' constructor reads the provider name from configuration, gets the matching factory and builds
' both connection strings from DBPath. Connections and adapters made through GetDbConnection and
' GetDbDataAdapter start with no connection string, so the caller sets one from these properties.
Option Explicit On

Imports System.Data.SqlClient
Imports System.Data.Common

''' <summary>
''' Process-wide singleton that holds the provider factory and connection strings. The
''' constructor is private, so GetInstance is the only way to reach it.
''' </summary>
Public Class clsAccessInfo

    ''' <summary>
    ''' Setting this after construction does not replace P_DbProviderFactory, which stays on the
    ''' provider chosen at startup.
    ''' </summary>
    Public Property P_ProviderName() As String
        Get
            Return m_ProviderName
        End Get
        Set(ByVal Value As String)
            m_ProviderName = Value
        End Set
    End Property
    Public Property P_SysConnectionString() As String
        Get
            Return m_SysConnectionString
        End Get
        Set(ByVal Value As String)
            m_SysConnectionString = Value
        End Set
    End Property
    ''' <summary>
    ''' Neither this nor P_WorkDB is set by the constructor, so both stay Nothing until assigned.
    ''' </summary>
    Public Property P_SysDB() As String
        Get
            Return m_SysDB
        End Get
        Set(ByVal Value As String)
            m_SysDB = Value
        End Set
    End Property
    ''' <summary>
    ''' Backed by m_ConnectionString; P_WorkDB below is backed by m_DBName.
    ''' </summary>
    Public Property P_DpfConnectionString() As String
        Get
            Return m_ConnectionString
        End Get
        Set(ByVal Value As String)
            m_ConnectionString = Value
        End Set
    End Property
    Public Property P_WorkDB() As String
        Get
            Return m_DBName
        End Get
        Set(ByVal Value As String)
            m_DBName = Value
        End Set
    End Property
    Public Property P_DbProviderFactory() As DbProviderFactory
        Get
            Return m_DPF
        End Get
        Set(ByVal Value As DbProviderFactory)
            m_DPF = Value
        End Set
    End Property

    ''//シングルトン　Global
    Private Shared m_AccessInfo As New clsAccessInfo
    Public Shared Function GetInstance() As clsAccessInfo
        Return m_AccessInfo
    End Function

    ''//Data Access定数
    Private m_DPF As DbProviderFactory
    Private m_ProviderName As String
    Private m_SysConnectionString As String
    Private m_ConnectionString As String
    Private m_SysDB As String
    Private m_DBName As String

    Private Sub New()
        Try
            ''//Data Access定数
            ' app.config appSettings DbProviderInvariantName names the provider (Mono.Data.Sqlite under Mono); Access's OleDb without it
            P_ProviderName = If(System.Configuration.ConfigurationManager.AppSettings("DbProviderInvariantName"), "System.Data.OleDb")
            ' GetFactory throws when the provider name is not registered; the Catch below handles
            ' it.
            P_DbProviderFactory = DbProviderFactories.GetFactory(P_ProviderName)

            Dim p As String = DBPath
            ' File names are appended straight onto DBPath, so DBPath must end with a path
            ' separator. Both strings name the ACE OLEDB provider whatever P_ProviderName holds.
            P_SysConnectionString = String.Format("Provider=Microsoft.ACE.OLEDB.12.0; Data Source={0}", p & "SampleSys.accdb")
            P_DpfConnectionString = String.Format("Provider=Microsoft.ACE.OLEDB.12.0; Data Source={0}", p & "Sample.accdb")
        Catch ex As Exception
            SystemAbort(ErrMsg("clsAccessInfo ", MsgBoxStyle.Critical, "clsAccessInfo"))
        End Try
    End Sub

    ''' <summary>
    ''' If construction failed before the factory was set, m_DPF is Nothing and this call throws
    ''' NullReferenceException.
    ''' </summary>
    Public Function GetDbConnection() As DbConnection
        Return m_DPF.CreateConnection()
    End Function
    Public Function GetDbDataAdapter() As DbDataAdapter
        Return m_DPF.CreateDataAdapter()
    End Function
End Class
