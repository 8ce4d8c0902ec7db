' Strongly typed Crystal Reports class tied to the embedded report definition named Rooms.rpt.
' ReportClass uses ResourceName to locate that definition, and the five Section properties give
' typed access to its sections by zero-based position, so Section1 is Sections(0) and Section5 is
' Sections(4).
Option Strict Off
Option Explicit On

Imports System
Imports CrystalDecisions
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource

Public Class Rooms
    Inherits ReportClass

    ''' <summary>
    ''' The setter ignores its value, so the resource name stays Rooms.rpt whatever a caller
    ''' assigns.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "Rooms.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' The constructor does nothing itself, and ResourceName tells the base class which definition
    ''' to use.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' These attributes hide the section from the property grid and from designer code
    ''' serialization, because it is read from the loaded definition rather than kept as stored
    ''' state.
    ''' </summary>
    <System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    <System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    <System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    <System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Section5 maps to the fifth section, at index 4, of the report definition.
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property

End Class
