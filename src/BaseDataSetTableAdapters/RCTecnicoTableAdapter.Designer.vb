Option Strict Off
Option Explicit On

Namespace BaseDataSetTableAdapters
    
    Partial Public Class RCTecnicoTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overridable Function Insert(ByVal Comune As String, ByVal Via As String, ByVal Nc As String, ByVal Piano As String, ByVal Interno As String, ByVal Cap As String, ByVal Responsabile As String, ByVal Tel As String, ByVal Indirizzo As String, ByVal Proprietario As Boolean, ByVal Occupante As Boolean, ByVal Terzo As Boolean, ByVal Costruttore As String, ByVal Modello As String, ByVal Marcatura As String, ByVal Matr As String, ByVal Anno As String, ByVal Riscaldamento As Boolean, ByVal Acqua As Boolean, ByVal Pot As String, ByVal TipoB As Boolean, ByVal TipoC As Boolean, ByVal TNaturale As Boolean, ByVal TForzato As Boolean, ByVal Gas As Boolean, ByVal Gpl As Boolean, ByVal Kerosene As Boolean, ByVal Altri As String, ByVal Data_Installazione As Global.System.Nullable(Of Date), ByVal Data_controllo As Global.System.Nullable(Of Date), ByVal Locale As String, ByVal Dconformita As String, ByVal Libretto_impianto As String, ByVal Libretto_uso As String, ByVal Idoneita As String, ByVal Adeguate As String, ByVal Aperture As String, ByVal Pendenza As String, ByVal Sezioni As String, ByVal Curve As String, ByVal Lunghezza As String, ByVal Buono_stato As String, ByVal Scarico_camino As String, ByVal Scarico_canna As String, ByVal Scarico_parete As String, ByVal Riflussi As String, ByVal Perdite As String, ByVal Ugelli As String, ByVal Dispositivo_rompitiraggio As String, ByVal Scambiatore As String, ByVal Accensione As String, ByVal Dispositivi_comando As String, ByVal Assenza_perdite As String, ByVal Valvola_sicurezza As String, ByVal Vaso_espansione As String, ByVal Dispositivi_sicurezza As String, ByVal Organi_soggetti As String, ByVal Circuito_aria As String, ByVal Guarnizione As String, ByVal Controllo_fughe As String, ByVal Verifica_visiva As String, ByVal Verifica_efficienza As String, ByVal Temp_fumi As String, ByVal Temp_amb As String, ByVal o2 As String, ByVal Co2 As String, ByVal Bacharach As String, ByVal CO As String, ByVal Rendto_combustione As String, ByVal Tiraggio As String, ByVal Osservazioni As String, ByVal Raccomandazioni As String, ByVal Puo_funzionare As Boolean, ByVal Prescrizioni As String, ByVal Nome_cognome As String, ByVal Ragione_sociale As String, ByVal Indirizzo2 As String, ByVal Telefono As String, ByVal Estremi As String, ByVal Ora_arrivo As Global.System.Nullable(Of Date), ByVal Ora_partenza As Global.System.Nullable(Of Date), ByVal Note1 As String, ByVal Note2 As String, ByVal Note3 As String, ByVal N As String, ByVal Rend_effettuato As Boolean, ByVal Rend_noneffettuato As Boolean) As Integer
            If (Comune Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Comune,String)
            End If
            If (Via Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Via,String)
            End If
            If (Nc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Nc,String)
            End If
            If (Piano Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Piano,String)
            End If
            If (Interno Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Interno,String)
            End If
            If (Cap Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Cap,String)
            End If
            If (Responsabile Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Responsabile,String)
            End If
            If (Tel Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Tel,String)
            End If
            If (Indirizzo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Indirizzo,String)
            End If
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Proprietario,Boolean)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Occupante,Boolean)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Terzo,Boolean)
            If (Costruttore Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Costruttore,String)
            End If
            If (Modello Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Modello,String)
            End If
            If (Marcatura Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Marcatura,String)
            End If
            If (Matr Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Matr,String)
            End If
            If (Anno Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Anno,String)
            End If
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(Riscaldamento,Boolean)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(Acqua,Boolean)
            If (Pot Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(Pot,String)
            End If
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(TipoB,Boolean)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(TipoC,Boolean)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(TNaturale,Boolean)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(TForzato,Boolean)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(Gas,Boolean)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(Gpl,Boolean)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(Kerosene,Boolean)
            If (Altri Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(Altri,String)
            End If
            If (Data_Installazione.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(Data_Installazione.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (Data_controllo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(Data_controllo.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (Locale Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(Locale,String)
            End If
            If (Dconformita Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(Dconformita,String)
            End If
            If (Libretto_impianto Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(Libretto_impianto,String)
            End If
            If (Libretto_uso Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(Libretto_uso,String)
            End If
            If (Idoneita Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(Idoneita,String)
            End If
            If (Adeguate Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(Adeguate,String)
            End If
            If (Aperture Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(Aperture,String)
            End If
            If (Pendenza Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(Pendenza,String)
            End If
            If (Sezioni Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(Sezioni,String)
            End If
            If (Curve Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(Curve,String)
            End If
            If (Lunghezza Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(Lunghezza,String)
            End If
            If (Buono_stato Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(Buono_stato,String)
            End If
            If (Scarico_camino Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(Scarico_camino,String)
            End If
            If (Scarico_canna Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(Scarico_canna,String)
            End If
            If (Scarico_parete Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(Scarico_parete,String)
            End If
            If (Riflussi Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(Riflussi,String)
            End If
            If (Perdite Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(Perdite,String)
            End If
            If (Ugelli Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(Ugelli,String)
            End If
            If (Dispositivo_rompitiraggio Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(Dispositivo_rompitiraggio,String)
            End If
            If (Scambiatore Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(Scambiatore,String)
            End If
            If (Accensione Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(Accensione,String)
            End If
            If (Dispositivi_comando Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(Dispositivi_comando,String)
            End If
            If (Assenza_perdite Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(Assenza_perdite,String)
            End If
            If (Valvola_sicurezza Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(Valvola_sicurezza,String)
            End If
            If (Vaso_espansione Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(Vaso_espansione,String)
            End If
            If (Dispositivi_sicurezza Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(Dispositivi_sicurezza,String)
            End If
            If (Organi_soggetti Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(Organi_soggetti,String)
            End If
            If (Circuito_aria Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(Circuito_aria,String)
            End If
            If (Guarnizione Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(Guarnizione,String)
            End If
            If (Controllo_fughe Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(Controllo_fughe,String)
            End If
            If (Verifica_visiva Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(Verifica_visiva,String)
            End If
            If (Verifica_efficienza Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(Verifica_efficienza,String)
            End If
            If (Temp_fumi Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(Temp_fumi,String)
            End If
            If (Temp_amb Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(Temp_amb,String)
            End If
            If (o2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(o2,String)
            End If
            If (Co2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(Co2,String)
            End If
            If (Bacharach Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(Bacharach,String)
            End If
            If (CO Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(CO,String)
            End If
            If (Rendto_combustione Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(Rendto_combustione,String)
            End If
            If (Tiraggio Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(Tiraggio,String)
            End If
            If (Osservazioni Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(Osservazioni,String)
            End If
            If (Raccomandazioni Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(Raccomandazioni,String)
            End If
            Me.Adapter.InsertCommand.Parameters(72).Value = CType(Puo_funzionare,Boolean)
            If (Prescrizioni Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(Prescrizioni,String)
            End If
            If (Nome_cognome Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(Nome_cognome,String)
            End If
            If (Ragione_sociale Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(Ragione_sociale,String)
            End If
            If (Indirizzo2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(Indirizzo2,String)
            End If
            If (Telefono Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(Telefono,String)
            End If
            If (Estremi Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(Estremi,String)
            End If
            If (Ora_arrivo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(Ora_arrivo.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (Ora_partenza.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(Ora_partenza.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (Note1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(Note1,String)
            End If
            If (Note2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(Note2,String)
            End If
            If (Note3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(Note3,String)
            End If
            If (N Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(N,String)
            End If
            Me.Adapter.InsertCommand.Parameters(85).Value = CType(Rend_effettuato,Boolean)
            Me.Adapter.InsertCommand.Parameters(86).Value = CType(Rend_noneffettuato,Boolean)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
