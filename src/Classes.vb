''' <summary>
''' Plain data holders with no logic apart from one constructor. Two classes describe the state of a
''' Carta_Porte: one per ID_Volume, the other with notes and a timestamp. The three Consulta classes
''' each wrap a day, echo and record-count fields, and an aaData list of rows: hunt-group call
''' statistics, per-user call and SMS totals, or Chamada items.
''' </summary>
Public Class Carta_Porte_Estado_Pacote

    Public Property Carta_Porte As String
    Public Property Estado As String
    Public Property ID_Volume As String

End Class
Public Class Carta_Porte_Estado
    ''' <summary>
    ''' Data is stamped with the local time (Now) at construction, so each instance records when it
    ''' was created unless a caller overwrites it.
    ''' </summary>
    Public Sub New()
        Data = Now
    End Sub

    Public Property Carta_Porte As String
    Public Property Estado As String
    Public Property Observacoes As String
    Public Property Data As DateTime

End Class
Public Class ChamadasGrupoAtendimento
    Public Property huntgroup_name As String
    Public Property huntgroup_id As String
    ''' <summary>
    ''' Durations here are strings, not numbers, so any arithmetic on them needs parsing first.
    ''' </summary>
    Public Property med_dur_evt As String
    Public Property qtd_evt_atendidos_grupo As Integer
    Public Property qtd_evt_recebidos As Integer
    Public Property client_name As String
    Public Property qtd_evt_rejeitados As Integer
    Public Property dur_evt_antes_atendimento As String
    Public Property client_id As String
    Public Property qtd_evt_cancelados As Integer
    Public Property time_desc As String
    Public Property number_uri As String
    Public Property qtd_evt_enviados_reenc As Integer
End Class
Public Class ChamadaSMS
    Public Property total_efectuadas_atendidas As Integer
    ''' <summary>
    ''' The averages and minute totals in this class are strings too, while the counts are Integer.
    ''' </summary>
    Public Property media_minutos_recebidas As String
    Public Property total_chamadas As Integer
    Public Property site_id As String
    Public Property media_minutos As String
    Public Property total_efectuadas As Integer
    Public Property total_minutos_recebidas As String
    Public Property user_id As String
    Public Property total_efectuadas_nao_atendidas As Integer
    Public Property client_name As String
    Public Property site_alias As String
    Public Property total_sms As Integer
    Public Property total_chamadas_intra_acesso As Integer
    Public Property total_minutos As String
    Public Property total_recebidas_nao_atendidas As Integer
    Public Property total_recebidas_atendidas As Integer
    Public Property number_uri As String
    Public Property username As String
    Public Property terminal_id As String
    Public Property media_minutos_efectuadas As String
    Public Property number_id As String
    Public Property client_id As String
    Public Property time_desc As String
    Public Property total_recebidas As Integer
    Public Property total_chamadas_inter_acesso As Integer
    Public Property terminal_sip_uri As String
    Public Property total_minutos_efectuadas As String
End Class
Public Class ConsultaChamadasGrupoAtendimento
    ''' <summary>
    ''' No constructor sets Dia, so it holds DateTime's default value until assigned.
    ''' </summary>
    Public Property Dia As DateTime
    Public Property group_by As String
    Public Property iTotalRecords As Integer
    Public Property sEcho As String
    ''' <summary>
    ''' iTotalDisplayRecords is a String here and in ConsultaChamadasSMSs, but an Integer in
    ''' ConsultaListaChamadas.
    ''' </summary>
    Public Property iTotalDisplayRecords As String
    ''' <summary>
    ''' aaData is Nothing until a caller assigns a list, so code that adds rows must create it
    ''' first.
    ''' </summary>
    Public Property aaData As System.Collections.Generic.List(Of ChamadasGrupoAtendimento)
End Class
Public Class ConsultaChamadasSMSs
    Public Property Dia As DateTime
    Public Property group_by As String
    Public Property iTotalRecords As Integer
    Public Property sEcho As String
    Public Property iTotalDisplayRecords As String
    Public Property aaData As System.Collections.Generic.List(Of ChamadaSMS)
End Class
Public Class ConsultaListaChamadas
    Public Property Dia As DateTime
    Public Property aaData As System.Collections.Generic.List(Of Chamada)
    Public Property iTotalRecords As Integer
    Public Property sEcho As String
    Public Property iTotalDisplayRecords As Integer
End Class
