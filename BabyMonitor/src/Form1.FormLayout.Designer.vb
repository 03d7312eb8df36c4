#Region "Imports Statements"

Imports System
Imports System.Data
Imports System.Web
Imports System.Drawing
Imports System.Security.Cryptography
Imports System.ComponentModel
Imports System.Runtime.InteropServices


Imports System.Data.OleDb
Imports System.Windows.Forms
Imports System.Reflection.Assembly
Imports Microsoft.Win32
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Imports LogicNP.FileView
Imports System.Threading.Thread
Imports System.Runtime.InteropServices.Marshal

Imports Infragistics.Win.UltraWinSchedule

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared

#End Region

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart20()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'daAccumulative
        '
        Me.daAccumulative.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblBaby", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("feed_time", "feed_time"), New System.Data.Common.DataColumnMapping("amount", "amount")})})
        '
        'OleDbSelectCommand14
        '
        Me.OleDbSelectCommand14.CommandText = "SELECT     ID, solid_name" & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "FROM         tblSolids"
        Me.OleDbSelectCommand14.Connection = Me.OleDbConnection1
        '
        'OleDbInsertCommand8
        '
        Me.OleDbInsertCommand8.CommandText = "INSERT INTO `tblSolids` (`solid_name`) VALUES (?)"
        Me.OleDbInsertCommand8.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand8.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("solid_name", System.Data.OleDb.OleDbType.VarWChar, 0, "solid_name")})
        '
        'OleDbUpdateCommand8
        '
        Me.OleDbUpdateCommand8.CommandText = "UPDATE `tblSolids` SET `solid_name` = ? WHERE ((`ID` = ?) AND ((? = 1 AND `solid_n" & _
        "ame` IS NULL) OR (`solid_name` = ?)))"
        Me.OleDbUpdateCommand8.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand8.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("solid_name", System.Data.OleDb.OleDbType.VarWChar, 0, "solid_name"), New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_solid_name", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "solid_name", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_solid_name", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "solid_name", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbDeleteCommand9
        '
        Me.OleDbDeleteCommand9.CommandText = "DELETE FROM `tblSolids` WHERE ((`ID` = ?) AND ((? = 1 AND `solid_name` IS NULL) O" & _
        "R (`solid_name` = ?)))"
        Me.OleDbDeleteCommand9.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand9.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_solid_name", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "solid_name", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_solid_name", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "solid_name", System.Data.DataRowVersion.Original, Nothing)})
        '
        'daSolids
        '
        Me.daSolids.DeleteCommand = Me.OleDbDeleteCommand9
        Me.daSolids.InsertCommand = Me.OleDbInsertCommand8
        Me.daSolids.SelectCommand = Me.OleDbSelectCommand14
        Me.daSolids.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblSolids", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("solid_name", "solid_name")})})
        Me.daSolids.UpdateCommand = Me.OleDbUpdateCommand8
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(1098, 811)
        Me.Controls.Add(Me.UltraTabControl1)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.UltraDropDown1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Opacity = 0
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BabyEvsalin - www.infanttracker.example"
        Me.UltraTabPageControl10.ResumeLayout(False)
        CType(Me.ucFeedChartComposite, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl11.ResumeLayout(False)
        CType(Me.ucChartByInstance, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl8.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.ucFeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uceDateFilter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl13.ResumeLayout(False)
        CType(Me.ucAccumulated, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsAccumulative1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl9.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.UltraTabPageControl12.ResumeLayout(False)
        CType(Me.UltraGrid4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl6.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.ucFrontChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ucePeriod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ucMeasure, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ugMedicine, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMedicine1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgHomePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraMonthViewMulti1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsTasks1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ugTasks, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        CType(Me.uceFeedChoose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uccFeedTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uccFeedFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsBabyFeed1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsBabyFeed1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uceFeedType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uceFeedPeriod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.utFeedCharts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.utFeedCharts.ResumeLayout(False)
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.ugSleepRight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSleepChart1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ugsleepLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ugSleep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ugSleepFooter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.UltraTabPageControl4.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.imgDiaryPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ugDiary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsDiary1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCaptionDiary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPicPathDiary, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl5.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.ugNappyMonthFooter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uccNappyTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uccNappyFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ugNappy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsNappy2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ugNappyMonth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl7.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        CType(Me.UltraComboEditor8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsNyDetails1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgDefPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraComboEditor7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraNumericEditor5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRemSound, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraNumericEditor6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraNumericEditor7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraComboEditor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraCalendarCombo4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraNumericEditor4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uneMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uneHour, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraComboEditor3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraCalendarCombo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsNappyPie1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsFeedChart1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsNappy1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsFeedingInstance1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGrowth1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraDropDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabControl1.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel14.ResumeLayout(False)
        CType(Me.DsSolidMini1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsDistinctDate1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ContextMenuStrip2.ResumeLayout(False)
        CType(Me.DsSleep1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
