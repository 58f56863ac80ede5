Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports SQLOperations
Imports System.Data.SqlClient
Imports Telerik.WinControls.Data
''' <summary>
''' Screen for choosing the transfer's source and destination company and location.
''' </summary>
Public Class Transfercias_Proceso_Completar

End Class
