' Declares fields for the main editor form's partial class: many data columns and two data tables,
' one for leagues and one for players. This file only declares these fields, so each one stays
' Nothing until some other code assigns it. Every field is declared WithEvents, so a method of the
' class can handle its events with a Handles clause. Assigning a new object to such a field moves
' those handlers from the old object to the new one. Imports in Visual Basic apply only to the
' file they appear in, and the only imported types used here come from System.Data.
Imports PES2008Lib
Imports PES2009Lib
Imports PES2010Lib
Imports PES2011Lib
Imports PES2012Lib
Imports PES2013Lib
Imports PESLib.Player
Imports PROEVOEditeur2013.Language_Manager
Imports VF_Button
Imports zlib
Imports FreeImageAPI
Imports System.Windows.Forms
Imports System.Drawing.Drawing2D
Imports System.Data.Odbc
Imports System.Data.OleDb
Imports System.Environment
Imports System.Data

Partial Public Class Main_2013_Form
    Inherits FormExtended

    ''' <summary>
    ''' Friend access lets any code in the same assembly use these columns, not just the form.
    ''' Before a column is assigned, reading one of its properties through the field throws a
    ''' NullReferenceException, so any code that uses a column must run after the column is created.
    ''' </summary>
    Friend WithEvents DataColumn4128 As System.Data.DataColumn
    Friend WithEvents DataColumn4129 As System.Data.DataColumn
    Friend WithEvents DataColumn4130 As System.Data.DataColumn
    Friend WithEvents DataColumn4131 As System.Data.DataColumn
    Friend WithEvents DataColumn4150 As System.Data.DataColumn
    Friend WithEvents DataColumn4151 As System.Data.DataColumn
    Friend WithEvents DataColumn4152 As System.Data.DataColumn
    Friend WithEvents DataColumn4159 As System.Data.DataColumn
    Friend WithEvents DataColumn4160 As System.Data.DataColumn
    Friend WithEvents DataColumn4161 As System.Data.DataColumn
    Friend WithEvents DataColumn4162 As System.Data.DataColumn
    Friend WithEvents DataColumn4163 As System.Data.DataColumn
    ''' <summary>
    ''' Public, unlike the columns, so code outside the assembly can also read this leagues table or
    ''' replace it. Because the field is WithEvents, replacing the table moves any Handles-bound
    ''' handlers to the new table, and the old table no longer raises events to this form.
    ''' </summary>
    Public WithEvents Table_Leagues_2013 As System.Data.DataTable
    Friend WithEvents DataColumn4164 As System.Data.DataColumn
    Friend WithEvents DataColumn4165 As System.Data.DataColumn
    Friend WithEvents DataColumn4166 As System.Data.DataColumn
    Friend WithEvents DataColumn4167 As System.Data.DataColumn
    Friend WithEvents DataColumn4168 As System.Data.DataColumn
    Friend WithEvents DataColumn4169 As System.Data.DataColumn
    Friend WithEvents DataColumn4170 As System.Data.DataColumn
    Friend WithEvents DataColumn4171 As System.Data.DataColumn
    Friend WithEvents DataColumn4172 As System.Data.DataColumn
    Friend WithEvents DataColumn4173 As System.Data.DataColumn
    Friend WithEvents DataColumn4174 As System.Data.DataColumn
    Friend WithEvents DataColumn4175 As System.Data.DataColumn
    Friend WithEvents DataColumn4176 As System.Data.DataColumn
    Friend WithEvents DataColumn4177 As System.Data.DataColumn
    Friend WithEvents DataColumn4178 As System.Data.DataColumn
    ''' <summary>
    ''' The order of these declarations does not tie any column to this table or to the leagues
    ''' table. A DataColumn joins a table only when it is added to that table's Columns collection.
    ''' </summary>
    Public WithEvents Table_Players_2013 As System.Data.DataTable
    Friend WithEvents DataColumn4179 As System.Data.DataColumn
    Friend WithEvents DataColumn4180 As System.Data.DataColumn
    Friend WithEvents DataColumn4181 As System.Data.DataColumn
    Friend WithEvents DataColumn4182 As System.Data.DataColumn
    Friend WithEvents DataColumn4183 As System.Data.DataColumn
    Friend WithEvents DataColumn4184 As System.Data.DataColumn
    Friend WithEvents DataColumn4185 As System.Data.DataColumn
    Friend WithEvents DataColumn4186 As System.Data.DataColumn
    Friend WithEvents DataColumn4187 As System.Data.DataColumn
    Friend WithEvents DataColumn4188 As System.Data.DataColumn
    Friend WithEvents DataColumn4189 As System.Data.DataColumn
    Friend WithEvents DataColumn4190 As System.Data.DataColumn
    Friend WithEvents DataColumn4191 As System.Data.DataColumn
    Friend WithEvents DataColumn4192 As System.Data.DataColumn
    Friend WithEvents DataColumn4193 As System.Data.DataColumn
    Friend WithEvents DataColumn4194 As System.Data.DataColumn
    Friend WithEvents DataColumn4195 As System.Data.DataColumn
    Friend WithEvents DataColumn4196 As System.Data.DataColumn
    Friend WithEvents DataColumn4197 As System.Data.DataColumn
    Friend WithEvents DataColumn4198 As System.Data.DataColumn
    Friend WithEvents DataColumn4199 As System.Data.DataColumn
    Friend WithEvents DataColumn4200 As System.Data.DataColumn
    Friend WithEvents DataColumn4201 As System.Data.DataColumn
    Friend WithEvents DataColumn4202 As System.Data.DataColumn
    Friend WithEvents DataColumn4203 As System.Data.DataColumn
    Friend WithEvents DataColumn4204 As System.Data.DataColumn
    Friend WithEvents DataColumn4205 As System.Data.DataColumn
    Friend WithEvents DataColumn4206 As System.Data.DataColumn
    Friend WithEvents DataColumn4207 As System.Data.DataColumn
    Friend WithEvents DataColumn4208 As System.Data.DataColumn
    Friend WithEvents DataColumn4209 As System.Data.DataColumn
    Friend WithEvents DataColumn4210 As System.Data.DataColumn
    Friend WithEvents DataColumn4211 As System.Data.DataColumn
    Friend WithEvents DataColumn4212 As System.Data.DataColumn
    Friend WithEvents DataColumn4213 As System.Data.DataColumn
    Friend WithEvents DataColumn4214 As System.Data.DataColumn
    Friend WithEvents DataColumn4215 As System.Data.DataColumn
    Friend WithEvents DataColumn4216 As System.Data.DataColumn
    Friend WithEvents DataColumn4217 As System.Data.DataColumn
    Friend WithEvents DataColumn4218 As System.Data.DataColumn
    Friend WithEvents DataColumn4219 As System.Data.DataColumn
    Friend WithEvents DataColumn4220 As System.Data.DataColumn
    Friend WithEvents DataColumn4221 As System.Data.DataColumn
    Friend WithEvents DataColumn4222 As System.Data.DataColumn
    Friend WithEvents DataColumn4223 As System.Data.DataColumn
    Friend WithEvents DataColumn4224 As System.Data.DataColumn
    Friend WithEvents DataColumn4225 As System.Data.DataColumn
    ''' <summary>
    ''' A DataColumn can belong to only one DataTable at a time. Adding a column that is already in
    ''' one table to a second table's Columns collection throws an ArgumentException, so each of
    ''' these fields can serve only one of the two tables.
    ''' </summary>
    Friend WithEvents DataColumn4226 As System.Data.DataColumn

End Class
