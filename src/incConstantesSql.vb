''' <summary>
''' Holds SQL keyword fragments as string constants, to be joined with table names, columns and
''' values into query text. Most fragments begin and end with a space, so two of them can be joined
''' directly without running together. SEF and DEF have only a trailing space, since they open a
''' statement. COUNT_ and SUM_ have no trailing space, so an opening parenthesis can follow
''' directly. AP is a single double-quote character for wrapping text values.
''' </summary>
Module incConstantesSql

    ' Version 1.0 - Constantes de requetes 

    Public Const AP = """" ' Guillemet (Quote)

    Public Const SEF = "SELECT * FROM "
    Public Const DEF = "DELETE * FROM "

    Public Const SELECT_ = "SELECT "
    Public Const DISTINCT_ = "DISTINCT "
    Public Const INSERT_INTO = " INSERT INTO "
    Public Const VALUES_ = " VALUES "
    Public Const UPDATE_ = " UPDATE " ' UPDATE + Nom_de_Table + SET_ + AND(s)...
    Public Const FROM_ = " FROM "
    Public Const WHERE_ = " WHERE "
    Public Const SET_ = " SET "
    Public Const AND_ = " AND "
    Public Const OR_ = " OR "
    Public Const ASC_ = " ASC "
    Public Const DESC_ = " DESC "
    Public Const ORDER_BY = " ORDER BY "
    Public Const GROUP_BY = " GROUP BY "
    Public Const IS_SUP = " > "
    Public Const IS_SUP_EQ = " >= " ' Is Supérieur Équivalent
    Public Const IS_INF = " < "
    Public Const IS_INF_EQ = " <= " ' Is Inférieur Équivalent
    Public Const IS_NULL = " IS NULL "
    Public Const IJ = " INNER JOIN "
    Public Const EQ = " = " ' Is EQuivalent
    Public Const LEFTJOIN = " LEFT JOIN "
    Public Const RIGHTJOIN = " RIGHT JOIN "
    Public Const ON_ = " ON "
    Public Const BETWEEN_ = " BETWEEN "
    Public Const LIKE_ = " LIKE "
    Public Const NOT_LIKE = " NOT LIKE "
    Public Const IN_ = " IN "
    Public Const DATEVALUE_ = " DATEVALUE "
    Public Const AS_ = " AS "
    Public Const COUNT_ = " COUNT"
    Public Const SUM_ = " SUM"
    Public Const INTO_ = " INTO "
    Public Const HAVING_ = " HAVING "

End Module
