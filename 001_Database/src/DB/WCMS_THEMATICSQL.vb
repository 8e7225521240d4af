' Holds the SQL for thematic page settings in tb_WCMS_THEMATIC, one row per subject code and
' character set. Statements use named @ parameters. A subject's English and Chinese rows are read
' together through a self-join.
Namespace DB
    Public Class WCMS_THEMATICSQL
        Public Shared SQL_GET_WCMS_THEMATIC_ALL As String = "select * from tb_WCMS_THEMATIC where Char_Set =@Char_Set"

        ''' <summary>
        ''' Joins the row for one subject code in the English charset to the same subject's row in
        ''' the Chinese charset. The Chinese text columns come back with a _Chinese suffix so they
        ''' don't clash with the English columns in w1.*. Because this is an inner join, a subject
        ''' missing either row returns nothing.
        ''' </summary>
        Public Shared SQL_GET_WCMS_THEMATIC_JOIN_BY_SUJECTCODE As String = " SELECT w1.*,w2.other_sites as other_sites_Chinese,w2.ov_lateststat as ov_lateststat_Chinese,w2.ov_preamble as ov_preamble_Chinese,w2.ov_related_app as ov_related_app_Chinese FROM tb_WCMS_THEMATIC w1 INNER JOIN tb_WCMS_THEMATIC w2 ON w1.Subject_code=w2.Subject_code AND w2.Char_Set =@Char_Set_Chinese  WHERE w1.Char_Set=@Char_Set_English AND w1.Subject_code =@Subject_code"

        Public Shared SQL_GET_WCMS_THEMATIC_INSERT As String = " INSERT INTO tb_WCMS_THEMATIC(Char_Set,Subject_code,ov_preamble,ov_lateststat,ov_lateststat_show,ov_charts_show,ov_related_app,ov_related_app_show,pt_statistics_report_show,pt_features_articles_show,pt_stat_tables_charts_show,other_sites,other_sites_show,cm__features_articles_show,cm_meth_ref_show,cm_stat_clas_show,cm_glo_term_show,ov_charts_table,pt_show,cm_show,pt_Show_CDRom )  VALUES(@Char_Set,@Subject_code,@ov_preamble,@ov_lateststat,@ov_lateststat_show,@ov_charts_show,@ov_related_app,@ov_related_app_show,@pt_statistics_report_show,@pt_features_articles_show,@pt_stat_tables_charts_show,@other_sites,@other_sites_show,@cm__features_articles_show,@cm_meth_ref_show,@cm_stat_clas_show,@cm_glo_term_show,@ov_chart_table,@pt_show,@cm_show,@pt_Show_CDRom )"
        Public Shared SQL_GET_WCMS_THEMATIC_UPDATE_BY_SUBJECTCODE As String = " UPDATE tb_WCMS_THEMATIC SET ov_preamble=@ov_preamble,ov_lateststat=@ov_lateststat,ov_lateststat_show=@ov_lateststat_show,ov_charts_show=@ov_charts_show,ov_related_app=@ov_related_app,ov_related_app_show=@ov_related_app_show,pt_statistics_report_show=@pt_statistics_report_show,pt_features_articles_show=@pt_features_articles_show, pt_stat_tables_charts_show=@pt_stat_tables_charts_show,other_sites=@other_sites,other_sites_show=@other_sites_show,cm__features_articles_show=@cm__features_articles_show,cm_meth_ref_show=@cm_meth_ref_show,cm_stat_clas_show=@cm_stat_clas_show,cm_glo_term_show=@cm_glo_term_show,ov_charts_table=@ov_chart_table,pt_show=@pt_show,cm_show=@cm_show,  pt_Show_CDRom=@pt_Show_CDRom WHERE Char_Set=@Char_Set AND Subject_code=@Subject_code"

        Public Shared SQL_GET_WCMS_THEMATIC_DELETE_BY_SUBJECTCODE As String = " DELETE FROM tb_WCMS_THEMATIC WHERE Char_Set=@Char_Set AND Subject_code=@Subject_code "

    End Class

End Namespace
