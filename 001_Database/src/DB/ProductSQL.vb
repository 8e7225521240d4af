' Holds the product SQL, where each product is stored as one tb_Product row per Char_Set, all
' sharing a Product_Code. The read queries join the English-charset row with a derived table of
' Chinese rows on Product_Code, so a product appears only when both language rows exist. Both
' charset values are passed as parameters. The writes insert, update and delete by code and add
' history rows to tb_Product_Hist. Parameter names differ between queries, so each caller must use
' the names of the query it runs.
Imports Setting
Namespace DB

Public Class ProductSQL

  ''' <summary>
  ''' Since, Keyword, Content_Page and Product_Type_ID are unqualified but resolve to P1, because P2
  ''' exposes only Product_Code and Product_Title. Adding one of those columns to P2 would make the
  ''' name ambiguous.
  ''' </summary>
  Public Shared SQL_GET_PRODUCT As String = _
      "select P1.Product_ID as ProductID, P1.Product_Code as Productcode,P1.Product_Title as englishtitle,Product_Type_ID as Producttype,Product_Freq_ID as Frequency,Since,Keyword as keywords,Content_Page as HTMLContentpage,P2.Product_Title as chinesetitle from tb_Product P1,(select Product_Code,Product_Title from tb_Product where Char_Set =@CharactersetChinese ) P2 where P1.Product_Code=P2.Product_Code and P1.Char_Set=@CharactersetEnglish and P1.Product_ID=@ProductID"

  ''' <summary>
  ''' Same join without an ID filter: one row per product that has both an English and a Chinese
  ''' row.
  ''' </summary>
  Public Shared SQL_GET_PRODUCT_ALL As String = _
       "select P1.Product_ID as ProductID, P1.Product_Code as Productcode,P1.Product_Title as englishtitle,Product_Type_ID as Producttype,Product_Freq_ID as Frequency,Since,Keyword as keywords,Content_Page as HTMLContentpage,P2.Product_Title as chinesetitle from tb_Product P1,(select Product_Code,Product_Title from tb_Product where Char_Set =@CharactersetChinese ) P2 where P1.Product_Code=P2.Product_Code and P1.Char_Set=@CharactersetEnglish "

  Public Shared SQL_GET_PRODUCT_BY_TYPE As String = _
       "select P1.Product_ID as ProductID, P1.Product_Code as Productcode,P1.Product_Title as englishtitle,Product_Type_ID as Producttype,Product_Freq_ID as Frequency,Since,Keyword as keywords,Content_Page as HTMLContentpage,P2.Product_Title as chinesetitle from tb_Product P1,(select Product_Code,Product_Title from tb_Product where Char_Set =@CharactersetChinese ) P2 where P1.Product_Code=P2.Product_Code and P1.Char_Set=@CharactersetEnglish and P1.Product_Type_ID=@Producttype"

  ''' <summary>
  ''' Returns both language rows side by side. p1 gives the English ID, title and page; p2 adds the
  ''' Chinese ID as Product_CID plus its title and page. Keyword still comes from p1.
  ''' </summary>
  Public Shared SQL_GET_PRODUCT_BY_CODE As String = _
   " select p1.Product_ID as Product_EID,p1.Product_Code,p1.Product_Title as Product_Title_English,p1.Product_Type_ID,p1.Product_Freq_ID,p1.Since,Keyword,p1.Content_Page as Content_Page_English, " _
       & "p2.Product_Title as Product_Title_Chinese,p2.Content_Page as Content_Page_Chinese,p2.Product_ID as Product_CID,p1.Last_Update_User as Last_Update_User,p1.Last_Update_Date as Last_Update_Date, p1.contentFlag as contentFlag from tb_Product p1, " _
       & "( select  Product_ID, Product_Code,Product_Title,Content_Page from tb_product where Char_Set =@Char_Set_Chinese) p2 " _
       & "where p1.Product_Code =p2.Product_Code and p1.Char_Set =@Char_Set_English and p1.Product_Code =@Product_Code"

  Public Shared SQL_GET_PRODUCT_BY_TITLE As String = _
       "select P1.Product_ID as ProductID, P1.Product_Code as Productcode,P1.Product_Title as englishtitle,Product_Type_ID as Producttype,Product_Freq_ID as Frequency,Since,Keyword as keywords,Content_Page as HTMLContentpage,P2.Product_Title as chinesetitle from tb_Product P1,(select Product_Code,Product_Title from tb_Product where Char_Set =@CharactersetChinese ) P2 where P1.Product_Code=P2.Product_Code and P1.Char_Set=@CharactersetEnglish and P1.Product_Title=@Producttitle"

  Public Shared SQL_GET_PRODUCT_BY_FREQUENCY As String = _
    "select P1.Product_ID as ProductID, P1.Product_Code as Productcode,P1.Product_Title as englishtitle,Product_Type_ID as Producttype,Product_Freq_ID as Frequency,Since,Keyword as keywords,Content_Page as HTMLContentpage,P2.Product_Title as chinesetitle from tb_Product P1,(select Product_Code,Product_Title from tb_Product where Char_Set =@CharactersetChinese ) P2 where P1.Product_Code=P2.Product_Code and P1.Char_Set=@CharactersetEnglish and P1.Product_Freq_ID=@Frequency"

  Public Shared SQL_GET_PRODUCT_BY_SINCE As String = _
    "select P1.Product_ID as ProductID, P1.Product_Code as Productcode,P1.Product_Title as englishtitle,Product_Type_ID as Producttype,Product_Freq_ID as Frequency,Since,Keyword as keywords,Content_Page as HTMLContentpage,P2.Product_Title as chinesetitle from tb_Product P1,(select Product_Code,Product_Title from tb_Product where Char_Set =@CharactersetChinese ) P2 where P1.Product_Code=P2.Product_Code and P1.Char_Set=@CharactersetEnglish and P1.Since=@Since"

  Public Shared SQL_GET_PRODUCT_BY_KEYWORDS As String = _
    "select P1.Product_ID as ProductID, P1.Product_Code as Productcode,P1.Product_Title as englishtitle,Product_Type_ID as Producttype,Product_Freq_ID as Frequency,Since,Keyword as keywords,Content_Page as HTMLContentpage,P2.Product_Title as chinesetitle from tb_Product P1,(select Product_Code,Product_Title from tb_Product where Char_Set =@CharactersetChinese ) P2 where P1.Product_Code=P2.Product_Code and P1.Char_Set=@CharactersetEnglish and P1.Keyword=@Keywords"

  Public Shared SQL_GET_PRODUCT_BY_CODE_N_TYPE As String = _
    "select Product_ID, p1.Product_Code,P1.Product_Title  as Product_English_Title,Product_Type_ID,Product_Freq_ID, Since ,Keyword,Content_Page,P2.Product_Title  as Product_Chinese_Title from tb_Product P1,(select Product_Code,Product_Title from tb_Product where Char_Set =@Char_Set_Chinese ) P2 where P1.Product_Code=P2.Product_Code and P1.Char_Set=@Char_Set_English and P1.Product_Code=@Product_Code AND P1.Product_Type_ID=@Product_Type_ID "

  ''' <summary>
  ''' A count of 1 or more means the given code already has a row in that charset.
  ''' </summary>
  Public Shared SQL_GET_PRODUCT_COUNT_BY_CODE_AND_LANGUEGE As String = _
    "SELECT COUNT(*) as Record_Count FROM tb_Product WHERE Product_Code = @Product_Code AND Char_Set = @Char_Set"

  Public Shared SQL_GET_PRODUCT_ELEMENTS_COUNT_BY_PRODUCT_CODE As String = _
    "SELECT COUNT( *) AS COUNT_NUM FROM tb_Product_Element WHERE Product_Code =@Product_Code"

  Public Shared SQL_GET_PRODUCT_INSERT As String = _
      " INSERT INTO tb_product(Char_Set, Product_Code ,Product_Title,Product_Type_ID ,Product_Freq_ID,Since,Keyword,Content_Page,Last_Update_User,Last_Update_Date,contentFlag) " _
                  & " VALUES( @Char_Set, @Product_Code,@Product_Title,@Product_Type_ID,@Product_Freq_ID,@Since,@Keyword,@Content_Page,@Last_Update_User,@Last_Update_Date,@contentFlag) " _
                  & "SELECT @@IDENTITY AS 'ID' "

  ''' <summary>
  ''' Removes the rows of every charset for the code at once.
  ''' </summary>
  Public Shared SQL_GET_PRODUCT_DEL_BY_PRODUCTCODE As String = "DELETE FROM tb_product WHERE Product_Code=@Product_Code"

  ''' <summary>
  ''' The subquery turns one Product_ID into its code, so deleting the English row's ID also deletes
  ''' the Chinese row. An unknown ID yields no code, and nothing is deleted.
  ''' </summary>
  Public Shared SQL_GET_PRODUCT_DEL_BY_PRODUCTDID As String = _
  " DELETE FROM tb_Product WHERE Product_Code =(SELECT Product_Code FROM tb_Product WHERE Product_ID=@Product_ID)"

  Public Shared SQL_GET_PRODUCT_UPDATE_BY_PRODUCTCODE As String _
    = " UPDATE tb_product SET  Product_Code=@Product_Code,Product_Title =@Product_Title,Product_Type_ID =@Product_Type_ID, " _
    & " Product_Freq_ID =@Product_Freq_ID,Since=@Since,Keyword=@Keyword,Content_Page=@Content_Page ,Last_Update_User=@Last_Update_User,Last_Update_Date=@Last_Update_Date,contentFlag=@contentFlag " _
    & "where Char_Set=@Char_Set and Product_Code=@Product_Code "

  ''' <summary>
  ''' Version is passed in by the caller, not computed here, and Product_ID links the history row to
  ''' a product row.
  ''' </summary>
  Public Shared SQL_GET_PRODUCT_HIS_INSERT As String = _
      " INSERT INTO  tb_Product_Hist(Char_Set,Product_ID,Version, Product_Code ,Product_Title,Product_Type_ID ,Product_Freq_ID,Since,Keyword,Content_Page) " _
    & " VALUES( @Char_Set,@Product_ID,@Version, @Product_Code,@Product_Title,@Product_Type_ID,@Product_Freq_ID,@Since,@Keyword,@Content_Page) " _
                  & "SELECT @@IDENTITY AS 'ID' "
End Class
End Namespace
