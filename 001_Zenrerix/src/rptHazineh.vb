' Declares part of a DevExpress XtraForm, holding its designer component container, public fields
' that other code can assign, and two private Boolean flags.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptHazineh
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These are public fields with no property logic, so any code holding the form instance can
    ''' set them directly; the three Integers start at zero until assigned.
    ''' </summary>
    Public payStatus As Global.Zenrerix.Core.PayStatus
    Public preselectedContractor As Integer
    Public preselectedAccount As Integer
    Public preselectedGroup As Integer

    Private IsmultiGrouping As Boolean
    Private IsGroupByChangeDuetoGroupChange As Boolean

End Class
