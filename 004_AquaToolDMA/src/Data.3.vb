' Brings an older database, and the external-tool list kept in user settings, up to the schema
' level held in Version, one labelled step at a time. CompruebaVersion reads the version row
' through dtaVersion and then loops: it stores the current label, runs the Select Case branch for
' that label, and moves the in-memory label to the next value, until the label is no longer below
' Version. Most branches open their own OleDbConnection from dtaVersion's connection string and
' run DDL and UPDATE statements in sequence. A few branches call ActualizaSimGes or
' ActualizaGesCal on dtaVersion, and the 4.42 to 4.44 branches edit
' My.Settings.HerramientasExternas instead of the database. Later steps rely on objects that
' earlier steps create, so the branches must run in label order, starting from the stored label.
Imports System.IO
Imports OleDb
Imports System.Data.Common
Imports AquaToolDMA.Estructura
Imports AquaToolDMA.Mensajes
Imports AquaToolDMA.AQTSIM
Imports AquaToolDMA.FuncionesUtiles
Imports AquaToolDMA.Cronometro

Partial Public Class Data

    ''' <summary>
    ''' Returns True when the database is already at Version or has been raised to it. Returns False
    ''' when no version row exists, or when a step fails after showing the error in a message box.
    ''' Only the first row of the query result is read, so any further rows have no effect. A
    ''' failure leaves the database with the changes made so far, because each branch runs its
    ''' statements one by one on its own connection with no transaction around them.
    ''' </summary>
    Public Function CompruebaVersion() As Boolean
        ' dsVersion and dtaVersion are members of Data shared with the rest of the class. After
        ' this line, dsVersion refers to the table returned by the adapter's GetDataByPrevio_v3
        ' query, and every later read and write of the label in this method goes through row 0 of
        ' that table.
        dsVersion = dtaVersion.GetDataByPrevio_v3()
        ' With no rows there is nothing to compare, so control goes straight to the final Else and
        ' returns False without touching the database or the settings.
        If dsVersion.Rows.Count >= 1 Then
            ' Comprueba que la versión de be datos sea la de este programa
            ' Si no lo es modifica la BD para que lo sea
            If CType(dsVersion.Rows(0), AQTDataSet.VersionRow).BaseDatos < Version Then
                ' The condition re-reads the label from row 0 on each pass, so every branch has to
                ' assign the next label to that row for the test to change. For example, a
                ' database stored at 2.2 runs the 2.2 branch, which sets 2.3; the 2.3 branch then
                ' sets 2.4, and so on until the label reaches or passes Version. If Version were
                ' 2.4, the passes would stop right after the 2.3 branch.
                Do While CType(dsVersion.Rows(0), AQTDataSet.VersionRow).BaseDatos < Version
                    ' Stores the label reached so far, so steps already completed are not run again.
                    dtaVersion.ActualizaBaseDatos(CType(dsVersion.Rows(0), AQTDataSet.VersionRow).BaseDatos)
                    ' Empiezan los update -------------------------------------------------------------
                    Select Case CType(dsVersion.Rows(0), AQTDataSet.VersionRow).BaseDatos
                        ' Replaces TAuxInfoAnex with an empty table keyed on the pair CodEscenario
                        ' and CodElemento, and rows in the old table are not carried over. If the
                        ' drop throws, for example because the table is absent, the create is
                        ' never attempted and the method returns False.
                        Case 1.0F
                            ' Each branch opens a fresh connection using dtaVersion's connection
                            ' string rather than the adapter's own connection. The Using block
                            ' closes and disposes it when the branch ends, including on the early
                            ' Return False inside the Catch.
                            Using bdconn As OleDbConnection = New OleDbConnection(dtaVersion.Connection.ConnectionString)
                                ' A single command object is created per branch and reused: each
                                ' later statement only replaces CommandText and runs it on the
                                ' same open connection.
                                Dim bdcmd As OleDbCommand = New OleDbCommand("drop table TAuxInfoAnex")
                                bdcmd.Connection = bdconn
                                Try
                                    ' Open sits inside the Try, so a failure to connect is
                                    ' reported and handled in the same way as a failing statement.
                                    bdconn.Open()
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "create table TAuxInfoAnex (CodEscenario long, CodElemento long, Archivo varchar(255), constraint pk_InfoAnex primary key (CodEscenario,CodElemento))"
                                    bdcmd.ExecuteNonQuery()
                                Catch Ex As Exception
                                    ' The exception text is shown to the user with a critical
                                    ' icon, and the caller only sees the False result, not the
                                    ' exception itself.
                                    MsgBox(Ex.Message, MsgBoxStyle.Critical)
                                    ' Returning here skips the final ActualizaBaseDatos; the stored
                                    ' version keeps the label written at the start of this pass.
                                    Return False
                                End Try
                            End Using
                            ' The new label is written only to the in-memory row. It reaches the
                            ' database through the ActualizaBaseDatos call at the start of the
                            ' next pass, or through the final call after the loop.
                            CType(dsVersion.Rows(0), AQTDataSet.VersionRow).BaseDatos = 2.0F
                        ' Rebuilds ctteCrecimFito in MC_OxigenoDisuelto as a single column. The
                        ' values are parked in a temporary column, the original column is dropped
                        ' and added again with the new type, the values are copied back, and the
                        ' temporary column is dropped. The spelling ctteCrecimfito2 in the first
                        ' statement names the same column as ctteCrecimFito2 later on, because the
                        ' engine compares column names without regard to case.
                        Case 2.0F
                            Using bdconn As OleDbConnection = New OleDbConnection(dtaVersion.Connection.ConnectionString)
                                Dim bdcmd As OleDbCommand = New OleDbCommand("alter table MC_OxigenoDisuelto add column ctteCrecimfito2 single")
                                bdcmd.Connection = bdconn
                                Try
                                    bdconn.Open()
                                    bdcmd.ExecuteNonQuery()
                                    ' This copy has to come before the drop, since it is the only
                                    ' place the values survive. They are converted to single as
                                    ' they are written into the temporary column.
                                    bdcmd.CommandText = "update MC_OxigenoDisuelto set ctteCrecimFito2=ctteCrecimFito"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table MC_OxigenoDisuelto drop column ctteCrecimFito"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table MC_OxigenoDisuelto add column ctteCrecimFito single"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "update MC_OxigenoDisuelto set ctteCrecimFito=ctteCrecimFito2"
                                    bdcmd.ExecuteNonQuery()
                                    ' Dropping the temporary column last leaves the table with the
                                    ' same column names it had before, with only the type of
                                    ' ctteCrecimFito changed.
                                    bdcmd.CommandText = "alter table MC_OxigenoDisuelto drop column ctteCrecimFito2"
                                    bdcmd.ExecuteNonQuery()
                                Catch Ex As Exception
                                    MsgBox(Ex.Message, MsgBoxStyle.Critical)
                                    Return False
                                End Try
                            End Using
                            CType(dsVersion.Rows(0), AQTDataSet.VersionRow).BaseDatos = 2.1F
                        ' Adds four long columns to IndicAlarma. No UPDATE follows, so existing
                        ' rows receive no values for them from this branch.
                        Case 2.1F
                            Using bdconn As OleDbConnection = New OleDbConnection(dtaVersion.Connection.ConnectionString)
                                Dim bdcmd As OleDbCommand = New OleDbCommand("alter table IndicAlarma add column tipoCurva long")
                                bdcmd.Connection = bdconn
                                Try
                                    bdconn.Open()
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table IndicAlarma add column tipoElemento long"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table IndicAlarma add column tipoAccion long"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table IndicAlarma add column mesesAportacion long"
                                    bdcmd.ExecuteNonQuery()
                                Catch Ex As Exception
                                    MsgBox(Ex.Message, MsgBoxStyle.Critical)
                                    Return False
                                End Try
                            End Using
                            CType(dsVersion.Rows(0), AQTDataSet.VersionRow).BaseDatos = 2.2F
                        ' Uses the same park-and-rebuild sequence as the 2.0 branch to give
                        ' MC_DGEmbalses.intTpoCalculo the long type, then adds AlfaRio to
                        ' Acuiferos on the same connection.
                        Case 2.2F
                            Using bdconn As OleDbConnection = New OleDbConnection(dtaVersion.Connection.ConnectionString)
                                Dim bdcmd As OleDbCommand = New OleDbCommand("alter table MC_DGEmbalses add column intTpoCalculo2 long")
                                bdcmd.Connection = bdconn
                                Try
                                    bdconn.Open()
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "update MC_DGEmbalses set intTpoCalculo2=intTpoCalculo"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table MC_DGEmbalses drop column intTpoCalculo"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table MC_DGEmbalses add column intTpoCalculo long"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "update MC_DGEmbalses set intTpoCalculo=intTpoCalculo2"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table MC_DGEmbalses drop column intTpoCalculo2"
                                    bdcmd.ExecuteNonQuery()
                                    ' A failure here, after the rebuild has finished, still
                                    ' returns False and leaves the stored label at 2.2, so the
                                    ' next run starts this branch again from its first statement.
                                    bdcmd.CommandText = "alter table Acuiferos add column AlfaRio single"
                                    bdcmd.ExecuteNonQuery()
                                Catch Ex As Exception
                                    MsgBox(Ex.Message, MsgBoxStyle.Critical)
                                    Return False
                                End Try
                            End Using
                            CType(dsVersion.Rows(0), AQTDataSet.VersionRow).BaseDatos = 2.3F
                        ' Creates ResulGarantias keyed on CodEscenario and CodElemento, so each
                        ' element can have at most one row per scenario.
                        Case 2.3F
                            Using bdconn As OleDbConnection = New OleDbConnection(dtaVersion.Connection.ConnectionString)
                                Dim bdcmd As OleDbCommand = New OleDbCommand("create table ResulGarantias (CodEscenario long, CodElemento long, XFAV1 single,XFAV2 single,XFAV10 single, GARUTAH bit, XFALL long, GAR single, GARV single, XDFMX single, XDFMX2 single, XFALLPH long, GARPH single, constraint pk_InfoAnex primary key (CodEscenario,CodElemento))")
                                bdcmd.Connection = bdconn
                                Try
                                    bdconn.Open()
                                    bdcmd.ExecuteNonQuery()
                                Catch Ex As Exception
                                    MsgBox(Ex.Message, MsgBoxStyle.Critical)
                                    Return False
                                End Try
                            End Using
                            CType(dsVersion.Rows(0), AQTDataSet.VersionRow).BaseDatos = 2.4F
                        ' Drops MC_Aportacion and MC_TAuxMensualHistor outright, adds
                        ' FuenteDatosCalidad to Aportacion, seeds month names, rebuilds the two
                        ' monthly tables with TipoDato in their primary keys, and creates two
                        ' views over them.
                        Case 2.4F
                            Using bdconn As OleDbConnection = New OleDbConnection(dtaVersion.Connection.ConnectionString)
                                Dim bdcmd As OleDbCommand = New OleDbCommand("drop table MC_Aportacion")
                                bdcmd.Connection = bdconn
                                Try
                                    bdconn.Open()
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "drop table MC_TAuxMensualHistor"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table Aportacion add column FuenteDatosCalidad integer"
                                    bdcmd.ExecuteNonQuery()

                                    ' Codes 1 to 12 are the same numbers stored in the Mes
                                    ' columns, and the views created at the end of this branch
                                    ' join against them.
                                    bdcmd.CommandText = "insert into TAuxTipoDato (CodTipoDato,TipoDato) values (1,'01 - Enero')"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "insert into TAuxTipoDato (CodTipoDato,TipoDato) values (2,'02 - Febrero')"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "insert into TAuxTipoDato (CodTipoDato,TipoDato) values (3,'03 - Marzo')"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "insert into TAuxTipoDato (CodTipoDato,TipoDato) values (4,'04 - Abril')"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "insert into TAuxTipoDato (CodTipoDato,TipoDato) values (5,'05 - Mayo')"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "insert into TAuxTipoDato (CodTipoDato,TipoDato) values (6,'06 - Junio')"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "insert into TAuxTipoDato (CodTipoDato,TipoDato) values (7,'07 - Julio')"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "insert into TAuxTipoDato (CodTipoDato,TipoDato) values (8,'08 - Agosto')"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "insert into TAuxTipoDato (CodTipoDato,TipoDato) values (9,'09 - Septiembre')"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "insert into TAuxTipoDato (CodTipoDato,TipoDato) values (10,'10 - Octubre')"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "insert into TAuxTipoDato (CodTipoDato,TipoDato) values (11,'11 - Noviembre')"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "insert into TAuxTipoDato (CodTipoDato,TipoDato) values (12,'12 - Diciembre')"
                                    bdcmd.ExecuteNonQuery()

                                    ' TAuxMensualHistor is dropped and created again without
                                    ' copying, so it comes out empty. Its new key includes
                                    ' TipoDato, Annio and Mes, which lets one element hold several
                                    ' series for the same month of a year.
                                    bdcmd.CommandText = "drop table TAuxMensualHistor"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "create table TAuxMensualHistor (CodEscenario long, CodElemento long, Annio smallint, Mes smallint,Valor single, TipoDato long , constraint pk primary key (CodEscenario,CodElemento, TipoDato, Annio, Mes))"
                                    bdcmd.ExecuteNonQuery()
                                    ' Unlike TAuxMensualHistor, TAuxMensualMedio keeps its rows.
                                    ' They are copied into TAuxMensualMedioTmp, the table is
                                    ' recreated with the new key, and the rows are copied back
                                    ' before the temporary table is dropped. Because the copy
                                    ' selects TipoDato from the old table, that column must
                                    ' already exist there.
                                    bdcmd.CommandText = "create table TAuxMensualMedioTmp (CodEscenario long, CodElemento long, Mes smallint,Valor single, TipoDato long , constraint pk primary key (CodEscenario,CodElemento, TipoDato, Mes))"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "insert into TAuxMensualMedioTmp (CodEscenario, CodElemento, Mes, Valor, TipoDato) select CodEscenario, CodElemento, Mes, Valor, TipoDato from TAuxMensualMedio"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "drop table TAuxMensualMedio"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "create table TAuxMensualMedio (CodEscenario long, CodElemento long, Mes smallint,Valor single, TipoDato long , constraint pk primary key (CodEscenario,CodElemento, TipoDato, Mes))"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "insert into TAuxMensualMedio (CodEscenario, CodElemento, Mes, Valor, TipoDato) select CodEscenario, CodElemento, Mes, Valor, TipoDato from TAuxMensualMedioTmp"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "drop table TAuxMensualMedioTmp"
                                    bdcmd.ExecuteNonQuery()

                                    ' The view pairs each history row with the TAuxTipoDato row
                                    ' whose CodTipoDato equals its Mes, so a row with Mes 3 gets
                                    ' NombreMes '03 - Marzo'. Only rows with TipoDato 202 appear,
                                    ' and a row whose Mes has no matching code drops out of the
                                    ' inner join.
                                    bdcmd.CommandText = "create view AportacionHistorica (CodElemento, CodEscenario, Annio, Mes, Valor, NombreMes) as SELECT TAuxMensualHistor.CodElemento, TAuxMensualHistor.CodEscenario, TAuxMensualHistor.Annio, TAuxMensualHistor.Mes, TAuxMensualHistor.Valor, TAuxTipoDato.TipoDato AS NombreMes FROM TAuxMensualHistor INNER JOIN TAuxTipoDato ON TAuxMensualHistor.Mes = TAuxTipoDato.CodTipoDato  WHERE (((TAuxMensualHistor.TipoDato)=202))"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "create view AportacionMedia (CodElemento, CodEscenario, Mes, Valor, NombreMes) as SELECT TAuxMensualMedio.CodElemento AS CodElemento, TAuxMensualMedio.CodEscenario AS CodEscenario, TAuxMensualMedio.Mes AS Mes, TAuxMensualMedio.Valor AS Valor, TAuxTipoDato.TipoDato AS NombreMes FROM TAuxMensualMedio INNER JOIN TAuxTipoDato ON TAuxMensualMedio.Mes = TAuxTipoDato.CodTipoDato WHERE (((TAuxMensualMedio.TipoDato)=202))"
                                    bdcmd.ExecuteNonQuery()
                                Catch Ex As Exception
                                    MsgBox(Ex.Message, MsgBoxStyle.Critical)
                                    Return False
                                End Try
                            End Using
                            CType(dsVersion.Rows(0), AQTDataSet.VersionRow).BaseDatos = 2.5F
                        ' Both views are dropped and recreated. The new definitions remove the
                        ' TipoDato = 202 filter and expose TipoDato as a column, so anyone reading
                        ' the views now picks the series by filtering on that column.
                        Case 2.5F
                            Using bdconn As OleDbConnection = New OleDbConnection(dtaVersion.Connection.ConnectionString)
                                Dim bdcmd As OleDbCommand = New OleDbCommand("drop view AportacionHistorica")
                                bdcmd.Connection = bdconn
                                Try
                                    bdconn.Open()
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "drop view AportacionMedia"
                                    bdcmd.ExecuteNonQuery()

                                    bdcmd.CommandText = "create view AportacionHistorica (CodElemento, CodEscenario, Annio, Mes, Valor, NombreMes, TipoDato) as SELECT TAuxMensualHistor.CodElemento, TAuxMensualHistor.CodEscenario, TAuxMensualHistor.Annio, TAuxMensualHistor.Mes, TAuxMensualHistor.Valor, TAuxTipoDato.TipoDato AS NombreMes, TAuxMensualHistor.TipoDato  FROM TAuxMensualHistor INNER JOIN TAuxTipoDato ON TAuxMensualHistor.Mes = TAuxTipoDato.CodTipoDato "
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "create view AportacionMedia (CodElemento, CodEscenario, Mes, Valor, NombreMes, TipoDato) as SELECT TAuxMensualMedio.CodElemento, TAuxMensualMedio.CodEscenario, TAuxMensualMedio.Mes, TAuxMensualMedio.Valor, TAuxTipoDato.TipoDato AS NombreMes, TAuxMensualMedio.TipoDato AS TipoDato  FROM TAuxMensualMedio INNER JOIN TAuxTipoDato ON TAuxMensualMedio.Mes = TAuxTipoDato.CodTipoDato"
                                    bdcmd.ExecuteNonQuery()
                                Catch Ex As Exception
                                    MsgBox(Ex.Message, MsgBoxStyle.Critical)
                                    Return False
                                End Try
                            End Using
                            CType(dsVersion.Rows(0), AQTDataSet.VersionRow).BaseDatos = 2.6F
                        Case 2.6F
                            ' This branch runs no SQL of its own: it passes 3 to
                            ' dtaVersion.ActualizaSimGes and then moves the label to 2.7. There is
                            ' no Try around the call, so an exception from it leaves
                            ' CompruebaVersion instead of producing False.
                            dtaVersion.ActualizaSimGes(3D)
                            CType(dsVersion.Rows(0), AQTDataSet.VersionRow).BaseDatos = 2.7F
                        ' Adds the two source columns to Escenario and sets both to 3 on every
                        ' row. It then sets both Aportacion source columns to 3, overwriting any
                        ' value FuenteDatos held before.
                        Case 2.7F
                            Using bdconn As OleDbConnection = New OleDbConnection(dtaVersion.Connection.ConnectionString)
                                Dim bdcmd As OleDbCommand = New OleDbCommand("alter table Escenario add column DatosAportacionesSimGes smallint")
                                bdcmd.Connection = bdconn
                                Try
                                    bdconn.Open()
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table Escenario add column DatosAportacionesGesCal smallint"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "update Escenario set DatosAportacionesSimGes=3, DatosAportacionesGesCal=3"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "update Aportacion set FuenteDatosCalidad=3, FuenteDatos=3"
                                    bdcmd.ExecuteNonQuery()
                                Catch Ex As Exception
                                    MsgBox(Ex.Message, MsgBoxStyle.Critical)
                                    Return False
                                End Try
                            End Using
                            CType(dsVersion.Rows(0), AQTDataSet.VersionRow).BaseDatos = 2.8F
                        ' Same park-and-rebuild sequence as the 2.0 branch, this time giving
                        ' RecargaArtif.QMaxRecarga the single type while keeping its values.
                        Case 2.8F
                            Using bdconn As OleDbConnection = New OleDbConnection(dtaVersion.Connection.ConnectionString)
                                Dim bdcmd As OleDbCommand = New OleDbCommand("alter table RecargaArtif add column QMaxRecarga2 single")
                                bdcmd.Connection = bdconn
                                Try
                                    bdconn.Open()
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "update RecargaArtif set QMaxRecarga2=QMaxRecarga"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table RecargaArtif drop column QMaxRecarga"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table RecargaArtif add column QMaxRecarga single"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "update RecargaArtif set QMaxRecarga=QMaxRecarga2"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table RecargaArtif drop column QMaxRecarga2"
                                    bdcmd.ExecuteNonQuery()
                                Catch Ex As Exception
                                    MsgBox(Ex.Message, MsgBoxStyle.Critical)
                                    Return False
                                End Try
                            End Using
                            CType(dsVersion.Rows(0), AQTDataSet.VersionRow).BaseDatos = 2.9F
                        ' The UPDATE right after the ALTER gives every existing DemandaCons row 0
                        ' in RKCoefRestr instead of leaving the new column without a value.
                        Case 2.9F
                            Using bdconn As OleDbConnection = New OleDbConnection(dtaVersion.Connection.ConnectionString)
                                Dim bdcmd As OleDbCommand = New OleDbCommand("alter table DemandaCons add column RKCoefRestr double")
                                bdcmd.Connection = bdconn
                                Try
                                    bdconn.Open()
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "update DemandaCons set RKCoefRestr=0"
                                    bdcmd.ExecuteNonQuery()
                                Catch Ex As Exception
                                    MsgBox(Ex.Message, MsgBoxStyle.Critical)
                                    Return False
                                End Try
                            End Using
                            CType(dsVersion.Rows(0), AQTDataSet.VersionRow).BaseDatos = 3.0F
                        ' Adds the same RKCoefRestr column, set to 0, to TomaDemanda and
                        ' CentralHidro. It also adds file-name and run-setting columns to
                        ' ArchivosSimulacion, creates RK_Isop and RK_Estadisticas, registers new
                        ' data-type codes and adds a flag to Escenario.
                        Case 3.0F
                            Using bdconn As OleDbConnection = New OleDbConnection(dtaVersion.Connection.ConnectionString)
                                Dim bdcmd As OleDbCommand = New OleDbCommand("alter table TomaDemanda add column RKCoefRestr double")
                                bdcmd.Connection = bdconn
                                Try
                                    bdconn.Open()
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "update TomaDemanda set RKCoefRestr=0"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table CentralHidro add column RKCoefRestr double"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "update CentralHidro set RKCoefRestr=0"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table ArchivosSimulacion add column RKArchSimrisk varchar(255)"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table ArchivosSimulacion add column RKArchGenesis varchar(255)"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table ArchivosSimulacion add column RKArchBDApo varchar(255)"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table ArchivosSimulacion add column RKArchBDVol varchar(255)"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table ArchivosSimulacion add column RKArchBDAcu varchar(255)"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table ArchivosSimulacion add column RKMesInicioSimulacion long"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table ArchivosSimulacion add column RKAnioInicioSimulacion long"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table ArchivosSimulacion add column RKMesesSimulacion long"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table ArchivosSimulacion add column RKNumeroSimulaciones long"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table ArchivosSimulacion add column RKProbExcedenciaPunteo long"
                                    bdcmd.ExecuteNonQuery()
                                    ' Only the two file-name columns get values, and every
                                    ' ArchivosSimulacion row receives the same names. The other
                                    ' new columns of that table are left unset by this branch.
                                    bdcmd.CommandText = "update ArchivosSimulacion set RKArchSimrisk='simrisk.fis'"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "update ArchivosSimulacion set RKArchGenesis='genesis.gen'"
                                    bdcmd.ExecuteNonQuery()
                                    ' RK_Isop allows one CoefRestr per scenario and NGrupo,
                                    ' because both key columns are declared not null and together
                                    ' form the primary key.
                                    bdcmd.CommandText = "create table RK_Isop (CodEscenario long not null, NGrupo long not null, CoefRestr double, constraint pk_RK_Isop primary key (CodEscenario ,NGrupo))"
                                    bdcmd.ExecuteNonQuery()
                                    ' Valor is part of the key of RK_Estadisticas and is declared
                                    ' not null. One element and data type can therefore hold
                                    ' several rows that differ in Valor, but the same value cannot
                                    ' be stored twice for them.
                                    bdcmd.CommandText = "create table RK_Estadisticas (CodEscenario long not null, CodElemento long not null, TipoDato long not null, Valor double not null, constraint pk_RK_Estadisticas primary key (CodEscenario ,CodElemento,TipoDato,Valor))"
                                    bdcmd.ExecuteNonQuery()
                                    ' Code 700 is a heading row and codes 701 to 704 name the four
                                    ' new data types. They go into the same TAuxTipoDato table
                                    ' that holds the month names with codes 1 to 12.
                                    bdcmd.CommandText = "insert into TAuxTipoDato (CodTipoDato,TipoDato) values (700,'------ Estadisticas SimRisk --------------')"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "insert into TAuxTipoDato (CodTipoDato,TipoDato) values (701,'Nivel de riesgo en embalse (%)')"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "insert into TAuxTipoDato (CodTipoDato,TipoDato) values (702,'% volumen embalse para probabilidades de estado')"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "insert into TAuxTipoDato (CodTipoDato,TipoDato) values (703,'Nivel de riesgo en demanda(%)')"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "insert into TAuxTipoDato (CodTipoDato,TipoDato) values (704,'% demanda para cálculo riesgo de fallo')"
                                    bdcmd.ExecuteNonQuery()

                                    ' SimulaSimRisk is added last and no UPDATE follows, so this
                                    ' branch gives existing Escenario rows no value for it.
                                    bdcmd.CommandText = "alter table Escenario add column SimulaSimRisk bit"
                                    bdcmd.ExecuteNonQuery()
                                Catch Ex As Exception
                                    MsgBox(Ex.Message, MsgBoxStyle.Critical)
                                    Return False
                                End Try
                            End Using
                            CType(dsVersion.Rows(0), AQTDataSet.VersionRow).BaseDatos = 3.1F
                        ' Adds aGCUm and aGCU10a and gives every existing DemandaCons row 8 and 10
                        ' respectively, before the label moves on and ActualizaSimGes is called
                        ' with 3.02.
                        Case 3.1F
                            Using bdconn As OleDbConnection = New OleDbConnection(dtaVersion.Connection.ConnectionString)
                                Dim bdcmd As OleDbCommand = New OleDbCommand("alter table DemandaCons add column aGCUm long")
                                bdcmd.Connection = bdconn
                                Try
                                    bdconn.Open()
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table DemandaCons add column aGCU10a long"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "update DemandaCons set aGCUm=8, aGCU10a=10"
                                    bdcmd.ExecuteNonQuery()
                                Catch Ex As Exception
                                    MsgBox(Ex.Message, MsgBoxStyle.Critical)
                                    Return False
                                End Try
                            End Using
                            CType(dsVersion.Rows(0), AQTDataSet.VersionRow).BaseDatos = 3.2F
                            ' Here the label is moved first and the adapter call runs afterwards,
                            ' the reverse of the 2.6 branch. Both happen before the Do While test
                            ' reads the label again, so the order does not change which branch
                            ' runs next.
                            dtaVersion.ActualizaSimGes(3.02D)
                        ' MetodoTemp is set to 1 only where ModTemper is true, and the 3.3 branch
                        ' later sets 0 where it is false. Traced over both steps: ModTemper true
                        ' gives 1, false gives 0, and a row whose ModTemper is null matches
                        ' neither WHERE clause and keeps no value.
                        Case 3.2F
                            Using bdconn As OleDbConnection = New OleDbConnection(dtaVersion.Connection.ConnectionString)
                                Dim bdcmd As OleDbCommand = New OleDbCommand("alter table MC_DatosGenerales add column MetodoTemp long")
                                bdcmd.Connection = bdconn
                                Try
                                    bdconn.Open()
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "update MC_DatosGenerales set MetodoTemp=1 where ModTemper=true"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table MC_Temperatura add column HSW double"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table MC_Temperatura add column Taire double"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table MC_Temperatura add column HumRel double"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table MC_Temperatura add column Nub double"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table MC_Temperatura add column VelViento double"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table MC_Temperatura add column KeLum double"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table MC_Temperatura add column ncTaire long"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table MC_Temperatura add column ncHSW long"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table MC_Temperatura add column ncHumRel long"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table MC_Temperatura add column ncNub long"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table MC_Temperatura add column ncVelViento long"
                                    bdcmd.ExecuteNonQuery()
                                    ' Every MC_Temperatura row gets the same fixed starting values
                                    ' in the six double columns, and each of the five nc columns
                                    ' is set to 1. With no WHERE clause, no row is left out.
                                    bdcmd.CommandText = "update MC_Temperatura set HSW=125, Taire=15, HumRel=60, Nub=0.4, VelViento=3, KeLum=0.3, ncTaire=1, ncHSW=1, ncHumRel=1, ncNub=1, ncVelViento=1"
                                    bdcmd.ExecuteNonQuery()

                                Catch Ex As Exception
                                    MsgBox(Ex.Message, MsgBoxStyle.Critical)
                                    Return False
                                End Try
                            End Using
                            CType(dsVersion.Rows(0), AQTDataSet.VersionRow).BaseDatos = 3.3F
                            ' Moves the label to 3.3 and then hands 1.1 to
                            ' dtaVersion.ActualizaGesCal. Any exception from that call is not
                            ' caught in this method.
                            dtaVersion.ActualizaGesCal(1.1D)
                        Case 3.3F
                            Using bdconn As OleDbConnection = New OleDbConnection(dtaVersion.Connection.ConnectionString)
                                ' Only rows with ModTemper false change, so the rows the 3.2
                                ' branch set to 1 are left untouched.
                                Dim bdcmd As OleDbCommand = New OleDbCommand("update MC_DatosGenerales set MetodoTemp=0 where ModTemper=false")
                                bdcmd.Connection = bdconn
                                Try
                                    bdconn.Open()
                                    bdcmd.ExecuteNonQuery()

                                Catch Ex As Exception
                                    MsgBox(Ex.Message, MsgBoxStyle.Critical)
                                    Return False
                                End Try
                            End Using
                            CType(dsVersion.Rows(0), AQTDataSet.VersionRow).BaseDatos = 3.4F
                        ' Adds OP_ columns to Conducciones and DemandaCons, OT and data-source
                        ' columns to Escenario, two columns to TAuxTipoDato and two to
                        ' ResulGarantias. Every ALTER for a table runs before the UPDATE that
                        ' fills it, because a column must exist before it can be set.
                        Case 3.4F
                            Using bdconn As OleDbConnection = New OleDbConnection(dtaVersion.Connection.ConnectionString)
                                Dim bdcmd As OleDbCommand = New OleDbCommand("alter table Conducciones add column OP_N1 smallint")
                                bdcmd.Connection = bdconn
                                Try
                                    bdconn.Open()
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table Conducciones add column OP_N2 smallint"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table Conducciones add column OP_N3 smallint"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table DemandaCons add column OP_N1 smallint"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table DemandaCons add column OP_N2 smallint"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table DemandaCons add column OP_N3 smallint"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table DemandaCons add column OP_ElemRetorno long"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table DemandaCons add column OP_CoefRetorno single"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table DemandaCons add column OP_NPrioridad smallint"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table Escenario add column DatosAportacionesOptiGes smallint"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table Escenario add column SimulaOptiges bit"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table Escenario add column OTTamOpti long"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table Escenario add column OTNumOpti long"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table Escenario add column OTPerDatosInt long"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table Escenario add column OTKConducciones long"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table Escenario add column OTKDemandas long"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table Escenario add column OTKByPass long"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table TAuxTipoDato add column CodElemTipo long"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table TAuxTipoDato add column NombreElemTipo varchar(50)"
                                    bdcmd.ExecuteNonQuery()
                                    ' These UPDATEs have no WHERE clause, so every row present at
                                    ' this point gets the same values. For example, each
                                    ' DemandaCons row gets OP_N1 50, OP_N2 70, OP_N3 90,
                                    ' OP_ElemRetorno -1, OP_CoefRetorno 0 and OP_NPrioridad 1.
                                    bdcmd.CommandText = "update Conducciones set OP_N1=50, OP_N2=70, OP_N3=90"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "update DemandaCons set OP_N1=50, OP_N2=70, OP_N3=90, OP_ElemRetorno=-1, OP_CoefRetorno=0, OP_NPrioridad=1"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "update Escenario set DatosAportacionesOptiGes=2, SimulaOptiges=0, OTTamOpti=0, OTNumOpti=0, OTPerDatosInt=0, OTKConducciones=20000, OTKDemandas=10000, OTKByPass=1"
                                    bdcmd.ExecuteNonQuery()
                                    ' This reaches every TAuxTipoDato row, including the month
                                    ' rows 1 to 12 and codes 700 to 704 inserted by earlier
                                    ' branches, and gives each one CodElemTipo 0 and a zero-length
                                    ' NombreElemTipo.
                                    bdcmd.CommandText = "update TAuxTipoDato set CodElemTipo=0, NombreElemTipo=''"
                                    bdcmd.ExecuteNonQuery()

                                    ' These two columns are added to the ResulGarantias table
                                    ' created in the 2.3 branch and are not filled here.
                                    bdcmd.CommandText = "alter table ResulGarantias add column XFAUM long"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table ResulGarantias add column XFAU10 long"
                                    bdcmd.ExecuteNonQuery()

                                Catch Ex As Exception
                                    MsgBox(Ex.Message, MsgBoxStyle.Critical)
                                    Return False
                                End Try
                            End Using
                            CType(dsVersion.Rows(0), AQTDataSet.VersionRow).BaseDatos = 4.0F
                        ' Adds two TomaDemanda columns and fills every current row with
                        ' gtIndCosteFlujo 0 and aNivelFallo 1.
                        Case 4.0F
                            Using bdconn As OleDbConnection = New OleDbConnection(dtaVersion.Connection.ConnectionString)
                                Dim bdcmd As OleDbCommand = New OleDbCommand("alter table TomaDemanda add column gtIndCosteFlujo long")
                                bdcmd.Connection = bdconn
                                Try
                                    bdconn.Open()
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table TomaDemanda add column aNivelFallo smallint"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "update TomaDemanda set gtIndCosteFlujo=0, aNivelFallo=1"
                                    bdcmd.ExecuteNonQuery()
                                Catch Ex As Exception
                                    MsgBox(Ex.Message, MsgBoxStyle.Critical)
                                    Return False
                                End Try
                            End Using
                            CType(dsVersion.Rows(0), AQTDataSet.VersionRow).BaseDatos = 4.1F
                        ' Adds a single column to DemandaCons and leaves it without values for
                        ' existing rows.
                        Case 4.1F
                            Using bdconn As OleDbConnection = New OleDbConnection(dtaVersion.Connection.ConnectionString)
                                Dim bdcmd As OleDbCommand = New OleDbCommand("alter table DemandaCons add column gtIndAlarma long")
                                bdcmd.Connection = bdconn
                                Try
                                    bdconn.Open()
                                    bdcmd.ExecuteNonQuery()
                                Catch Ex As Exception
                                    MsgBox(Ex.Message, MsgBoxStyle.Critical)
                                    Return False
                                End Try
                            End Using
                            CType(dsVersion.Rows(0), AQTDataSet.VersionRow).BaseDatos = 4.2F
                        Case 4.2F
                            ' No SQL in this branch: the label moves to 4.3 and ActualizaSimGes
                            ' receives 3.03, with no error handling around the call.
                            CType(dsVersion.Rows(0), AQTDataSet.VersionRow).BaseDatos = 4.3F
                            dtaVersion.ActualizaSimGes(3.03D)
                        ' Applies the 4.0 defaults again, but only to rows where the column is
                        ' still null, so values set since then are kept. For example, a row with
                        ' gtIndCosteFlujo 5 and aNivelFallo null keeps 5 and gets aNivelFallo 1.
                        Case 4.3F
                            Using bdconn As OleDbConnection = New OleDbConnection(dtaVersion.Connection.ConnectionString)
                                Dim bdcmd As OleDbCommand = New OleDbCommand("update TomaDemanda set gtIndCosteFlujo=0 where gtIndCosteFlujo is null")
                                bdcmd.Connection = bdconn
                                Try
                                    bdconn.Open()
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "update TomaDemanda set aNivelFallo=1 where aNivelFallo is null"
                                    bdcmd.ExecuteNonQuery()
                                Catch Ex As Exception
                                    MsgBox(Ex.Message, MsgBoxStyle.Critical)
                                    Return False
                                End Try
                            End Using
                            CType(dsVersion.Rows(0), AQTDataSet.VersionRow).BaseDatos = 4.4F
                        Case 4.4F
                            Using bdconn As OleDbConnection = New OleDbConnection(dtaVersion.Connection.ConnectionString)
                                ' Adds ImportadorDatos to the Version table. The UPDATE that
                                ' follows writes 0 to every existing row, so the stored value does
                                ' not depend on how the engine applies the default to rows already
                                ' present.
                                Dim bdcmd As OleDbCommand = New OleDbCommand("alter table Version add column ImportadorDatos single default=0")

                                bdcmd.Connection = bdconn
                                Try
                                    bdconn.Open()
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "UPDATE Version SET ImportadorDatos=0"
                                    bdcmd.ExecuteNonQuery()
                                Catch Ex As Exception
                                    MsgBox(Ex.Message, MsgBoxStyle.Critical)
                                    Return False
                                End Try
                            End Using
                            CType(dsVersion.Rows(0), AQTDataSet.VersionRow).BaseDatos = 4.41F
                        Case 4.41F
                            Using bdconn As OleDbConnection = New OleDbConnection(dtaVersion.Connection.ConnectionString)
                                ' Adds a Version column to Modelos. The UPDATE sets 2.1 only on
                                ' the row whose NombreCorto matches the literal, so other model
                                ' rows get no value from it.
                                Dim bdcmd As OleDbCommand = New OleDbCommand("alter table Modelos add column Version single default=0")

                                bdcmd.Connection = bdconn
                                Try
                                    bdconn.Open()
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "UPDATE Modelos SET Version=2.1 where NombreCorto='OPTIGES'"
                                    bdcmd.ExecuteNonQuery()
                                Catch Ex As Exception
                                    MsgBox(Ex.Message, MsgBoxStyle.Critical)
                                    Return False
                                End Try
                            End Using
                            CType(dsVersion.Rows(0), AQTDataSet.VersionRow).BaseDatos = 4.42F
                        Case 4.42F
                            ' This branch works on user settings rather than the database. A fixed
                            ' XML text describing two external tools, each with its title, command
                            ' and seven boolean flags, is merged into the tool list stored in
                            ' My.Settings.HerramientasExternas.
                            Dim herramientasExtrasXML As String = "" _
                                & "<HerramientasDataSet xmlns=""http://tempuri.org/HerramientasExternas.xsd"">" _
                                    & "<Herramientas>" _
                                        & "<Titulo>Buscador objetivos Optiges</Titulo>" _
                                        & "<Comando>Aqt_BuscadorObjetivos.exe</Comando>" _
                                        & "<NumeroElemento>false</NumeroElemento>" _
                                        & "<Proyecto>false</Proyecto>" _
                                        & "<Escenario>false</Escenario>" _
                                        & "<Idioma>false</Idioma>" _
                                        & "<TipoModelo>false</TipoModelo>" _
                                        & "<NombreElemento>false</NombreElemento>" _
                                        & "<TipoElemento>false</TipoElemento>" _
                                    & "</Herramientas>" _
                                    & "<Herramientas>" _
                                        & "<Titulo>Lanzador optimizaciones múltiples</Titulo>" _
                                        & "<Comando>aqtConfiguradorOptimizacionCC.exe</Comando>" _
                                        & "<NumeroElemento>false</NumeroElemento>" _
                                        & "<Proyecto>false</Proyecto>" _
                                        & "<Escenario>false</Escenario>" _
                                        & "<Idioma>false</Idioma>" _
                                        & "<TipoModelo>false</TipoModelo>" _
                                        & "<NombreElemento>false</NombreElemento>" _
                                        & "<TipoElemento>false</TipoElemento>" _
                                    & "</Herramientas>" _
                             & "</HerramientasDataSet>"


                            ' hdsAqt will hold the list already saved in settings, and hds the two
                            ' entries parsed from the fixed text. Both use the typed
                            ' HerramientasDataSet, so their rows expose the same fields for
                            ' comparison and copying.
                            Dim hdsAqt = New HerramientasDataSet
                            Dim hds = New HerramientasDataSet

                            ' ReadXml parses the saved setting text through a StringReader,
                            ' loading the existing tools into hdsAqt.Herramientas.
                            hdsAqt.ReadXml(New IO.StringReader(My.Settings.HerramientasExternas))
                            hds.ReadXml(New IO.StringReader(herramientasExtrasXML))
                            ' Titulo acts as the key of the merge: an entry is appended only when
                            ' no saved row has the same title, so running this branch again
                            ' creates no duplicates. For example, if a saved row already has the
                            ' first entry's title, only the second entry is added.
                            For Each rowCsv As HerramientasDataSet.HerramientasRow In hds.Herramientas.Rows
                                Dim nuevaHerramienta As Boolean = True
                                For Each rowAq As HerramientasDataSet.HerramientasRow In hdsAqt.Herramientas.Rows
                                    If rowCsv.Titulo = rowAq.Titulo Then
                                        nuevaHerramienta = False
                                        Exit For
                                    End If
                                Next
                                If nuevaHerramienta Then
                                    ' The new row is created from hdsAqt's own table and each
                                    ' field is copied across, because a row that already belongs
                                    ' to hds cannot be added to another table.
                                    Dim newRowHerr = hdsAqt.Herramientas.NewHerramientasRow
                                    newRowHerr.Comando = rowCsv.Comando
                                    newRowHerr.Escenario = rowCsv.Escenario
                                    newRowHerr.Idioma = rowCsv.Idioma
                                    newRowHerr.NombreElemento = rowCsv.NombreElemento
                                    newRowHerr.NumeroElemento = rowCsv.NumeroElemento
                                    newRowHerr.Proyecto = rowCsv.Proyecto
                                    newRowHerr.TipoElemento = rowCsv.TipoElemento
                                    newRowHerr.TipoModelo = rowCsv.TipoModelo
                                    newRowHerr.Titulo = rowCsv.Titulo
                                    hdsAqt.Herramientas.AddHerramientasRow(newRowHerr)
                                End If
                            Next
                            ' The settings are saved at once and apart from the database. This
                            ' change stays even if a later step fails.
                            hdsAqt.AcceptChanges()
                            ' GetXml serialises the merged list back into the setting, and Save
                            ' writes it to the user's settings store straight away.
                            My.Settings.HerramientasExternas = hdsAqt.GetXml
                            My.Settings.Save()
                            CType(dsVersion.Rows(0), AQTDataSet.VersionRow).BaseDatos = 4.43F
                        Case 4.43F
                            ' Marca Escenario y Proyecto en las herramientas de Optigestor añadidas en la versión 4.42
                            Dim hdsAqt = New HerramientasDataSet
                            ' The list is read again from settings, so it sees the rows saved by
                            ' the 4.42 branch in this same run.
                            hdsAqt.ReadXml(New IO.StringReader(My.Settings.HerramientasExternas))
                            For Each rowAq As HerramientasDataSet.HerramientasRow In hdsAqt.Herramientas.Rows
                                ' Matches only the two exact titles added in the 4.42 branch, and
                                ' rows with any other title are left unchanged.
                                If rowAq.Titulo = "Buscador objetivos Optiges" Or rowAq.Titulo = "Lanzador optimizaciones múltiples" Then
                                    rowAq.Escenario = True
                                    rowAq.Proyecto = True
                                End If
                            Next
                            hdsAqt.AcceptChanges()
                            ' Written back and saved in the same way as in the 4.42 branch, before
                            ' the label moves to 4.44.
                            My.Settings.HerramientasExternas = hdsAqt.GetXml
                            My.Settings.Save()
                            CType(dsVersion.Rows(0), AQTDataSet.VersionRow).BaseDatos = 4.44F
                        Case 4.44F
                            ' Como no funciona el intento de corrección de Escenario=true en Optigestor borro la herramienta y la dejo para re-importar al crear base de datos
                            Dim hdsAqt = New HerramientasDataSet
                            hdsAqt.ReadXml(New IO.StringReader(My.Settings.HerramientasExternas))
                            ' Indexes run from the last row down to 0, so deleting a row never
                            ' shifts the position of rows not yet visited, whether Delete removes
                            ' the row at once or only marks it.
                            For ig As Int32 = hdsAqt.Herramientas.Rows.Count - 1 To 0 Step -1
                                Dim rowAq As HerramientasDataSet.HerramientasRow = CType(hdsAqt.Herramientas.Rows(ig), HerramientasDataSet.HerramientasRow)
                                If rowAq.Titulo = "Buscador objetivos Optiges" Or rowAq.Titulo = "Lanzador optimizaciones múltiples" Then
                                    rowAq.Delete()
                                End If
                            Next
                            ' AcceptChanges removes rows marked as deleted from the table, so the
                            ' XML saved next no longer contains the two tools.
                            hdsAqt.AcceptChanges()
                            My.Settings.HerramientasExternas = hdsAqt.GetXml
                            My.Settings.Save()
                            CType(dsVersion.Rows(0), AQTDataSet.VersionRow).BaseDatos = 4.45F
                        Case 4.45F
                            ' Adds NumToxicos and FuenteDatosCalidadToxicos, each followed by an
                            ' UPDATE that sets it on every existing row, and creates four MCTX
                            ' tables with the keys given in each create statement.
                            Using bdconn As OleDbConnection = New OleDbConnection(dtaVersion.Connection.ConnectionString)
                                Dim bdcmd As OleDbCommand = New OleDbCommand("alter table MC_DatosGenerales add column NumToxicos smallint default 0")

                                bdcmd.Connection = bdconn
                                Try
                                    bdconn.Open()
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "UPDATE MC_DatosGenerales SET NumToxicos=0"
                                    bdcmd.ExecuteNonQuery()

                                    ' MCTX_DatosGenerales holds one row per scenario and idCont.
                                    ' MCTX_Concentraciones and MCTX_Toxicos add CodElemento to
                                    ' that key, while MCTX_SolidosSusp is keyed by scenario and
                                    ' element only.
                                    bdcmd.CommandText = "create table MCTX_DatosGenerales (CodEscenario long, idCont long, Valor double default 0, NombreContaminante varchar(50), constraint pk_CodEsc_idCont primary key (CodEscenario,idCont))"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "create table MCTX_Concentraciones (CodEscenario long, CodElemento long, idCont long, Valor double default 0, constraint pk_CodEsc_idCont primary key (CodEscenario,CodElemento,idCont))"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "create table MCTX_SolidosSusp (CodEscenario long, CodElemento long, TxVlcSedim double default 0, TxVlcResusp double default 0, TxVlcCompac double default 0, TXDensSedim double default 0, TxPorosSedim double default 0, TxAltSedim double default 0, constraint pk_CodEsc_idCont primary key (CodEscenario,CodElemento))"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "create table MCTX_Toxicos (CodEscenario long, CodElemento long,idCont long, CttDegrColAgua double default 0, VlcVolatilizacion double default 0, VlcDifusion double default 0, CttDegrSedimento double default 0, ConcInicSedimento double default 0, constraint pk_CodEsc_idCont primary key (CodEscenario,CodElemento, idCont))"
                                    bdcmd.ExecuteNonQuery()

                                    ' Existing Aportacion rows are set to 1 by the next UPDATE.
                                    ' Because of that, they do not rely on the column default,
                                    ' which is only declared here.
                                    bdcmd.CommandText = "alter table Aportacion add column FuenteDatosCalidadToxicos smallint default 1"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "UPDATE Aportacion SET FuenteDatosCalidadToxicos=1"
                                    bdcmd.ExecuteNonQuery()

                                Catch Ex As Exception
                                    MsgBox(Ex.Message, MsgBoxStyle.Critical)
                                    Return False
                                End Try
                            End Using
                            CType(dsVersion.Rows(0), AQTDataSet.VersionRow).BaseDatos = 5.0F
                        Case 5.0F
                            ' Actualizo a versión 3.0 de Optigestor, salvo que ya se actualice a continuación a una mayor
                            Using bdconn As OleDbConnection = New OleDbConnection(dtaVersion.Connection.ConnectionString)
                                ' Adds OP_NivDem to BombeosAdic and OP_NivDemBom and OP_NpriBom to
                                ' DemandaCons, setting all three to 0 on every row, then sets the
                                ' matching Modelos row's Version to 3.0.
                                Dim bdcmd As OleDbCommand = New OleDbCommand("alter table BombeosAdic add column OP_NivDem double default 0")
                                bdcmd.Connection = bdconn
                                Try
                                    bdconn.Open()
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "UPDATE BombeosAdic SET OP_NivDem=0"
                                    bdcmd.ExecuteNonQuery()

                                    bdcmd.CommandText = "alter table DemandaCons add column OP_NivDemBom double default 0"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "alter table DemandaCons add column OP_NpriBom long default 0"
                                    bdcmd.ExecuteNonQuery()
                                    bdcmd.CommandText = "UPDATE DemandaCons SET OP_NivDemBom=0, OP_NpriBom=0"
                                    bdcmd.ExecuteNonQuery()
                                    ' A database that passes through 5.0 and then 5.2 in one run
                                    ' ends with this row at 2.1, because the 5.2 branch writes 2.1
                                    ' over the 3.0 set here.
                                    bdcmd.CommandText = "UPDATE Modelos SET Version=3.0 where NombreCorto='OPTIGES'"
                                    bdcmd.ExecuteNonQuery()
                                Catch Ex As Exception
                                    MsgBox(Ex.Message, MsgBoxStyle.Critical)
                                    Return False
                                End Try
                            End Using
                            CType(dsVersion.Rows(0), AQTDataSet.VersionRow).BaseDatos = 5.1F
                        Case 5.1F
                            ' No SQL here: the label moves to 5.2 and ActualizaGesCal receives 2.
                            ' As with the other adapter calls, an exception from it is not caught
                            ' in this method.
                            CType(dsVersion.Rows(0), AQTDataSet.VersionRow).BaseDatos = 5.2F
                            dtaVersion.ActualizaGesCal(2D)
                        Case 5.2F
                            Using bdconn As OleDbConnection = New OleDbConnection(dtaVersion.Connection.ConnectionString)
                                ' Sets the Version column back to 2.1 for the matching Modelos
                                ' row, replacing the 3.0 written by the 5.0 branch.
                                Dim bdcmd As OleDbCommand = New OleDbCommand("UPDATE Modelos SET Version=2.1 where NombreCorto='OPTIGES'")
                                bdcmd.Connection = bdconn
                                Try
                                    bdconn.Open()
                                    bdcmd.ExecuteNonQuery()
                                Catch Ex As Exception
                                    MsgBox(Ex.Message, MsgBoxStyle.Critical)
                                    Return False
                                End Try
                            End Using
                            ' 5.21 is the last label any branch assigns, so when Version is at or
                            ' below it the loop ends after this pass.
                            CType(dsVersion.Rows(0), AQTDataSet.VersionRow).BaseDatos = 5.21F

                    End Select
                Loop
                ' SinCambios is cleared only on this path, after every step has succeeded. When
                ' the stored label was already current, the method leaves it as it was.
                SinCambios = False
                ' Stores Version itself rather than the last label a branch assigned. When Version
                ' is one of the listed labels, both are the same value.
                dtaVersion.ActualizaBaseDatos(Version)
            End If
            ' Reached both when the label was already at or above Version and after a complete
            ' upgrade.
            Return True
        Else
            ' This is the only False result that is not preceded by a message box.
            Return False
        End If
    End Function
End Class
