Imports System.drawing
Imports PES2013Lib
Imports PES2013Lib.PES2013MAIN
Imports PESInfo.Lib
Imports Microsoft.Office.Interop
Imports PES2013Lib.PES2013Save
Imports DevExpress.XtraEditors
Partial Public Class Main_2013_Form
    Inherits PESLib.Player.FormExtended

    Friend WithEvents DataColumn3153 As System.Data.DataColumn
    Friend WithEvents DataColumn3154 As System.Data.DataColumn
    Friend WithEvents DataColumn3155 As System.Data.DataColumn
    Friend WithEvents DataColumn3156 As System.Data.DataColumn
    Friend WithEvents DataColumn3157 As System.Data.DataColumn
    Friend WithEvents DataColumn3158 As System.Data.DataColumn
    Friend WithEvents DataColumn3159 As System.Data.DataColumn
    Friend WithEvents DataColumn3160 As System.Data.DataColumn
    Friend WithEvents DataColumn3161 As System.Data.DataColumn
    Friend WithEvents DataColumn3162 As System.Data.DataColumn
    Friend WithEvents DataColumn3163 As System.Data.DataColumn
    Friend WithEvents DataColumn3164 As System.Data.DataColumn
    Friend WithEvents DataColumn3165 As System.Data.DataColumn
    Friend WithEvents DataColumn3166 As System.Data.DataColumn
    Friend WithEvents DataColumn3167 As System.Data.DataColumn
    Friend WithEvents DataColumn3168 As System.Data.DataColumn
    Friend WithEvents DataColumn3169 As System.Data.DataColumn
    Friend WithEvents DataColumn3170 As System.Data.DataColumn
    Friend WithEvents DataColumn3171 As System.Data.DataColumn
    Friend WithEvents DataColumn3172 As System.Data.DataColumn
    Friend WithEvents DataColumn3173 As System.Data.DataColumn
    Friend WithEvents DataColumn3174 As System.Data.DataColumn
    Friend WithEvents DataColumn3175 As System.Data.DataColumn
    Friend WithEvents DataColumn3176 As System.Data.DataColumn
    Friend WithEvents DataColumn3177 As System.Data.DataColumn
    Friend WithEvents DataColumn3178 As System.Data.DataColumn
    Friend WithEvents DataColumn3179 As System.Data.DataColumn
    Friend WithEvents DataColumn3180 As System.Data.DataColumn
    Friend WithEvents DataColumn3181 As System.Data.DataColumn
    Friend WithEvents DataColumn3182 As System.Data.DataColumn
    Friend WithEvents DataColumn3183 As System.Data.DataColumn
    Friend WithEvents DataColumn3184 As System.Data.DataColumn
    Friend WithEvents DataColumn3185 As System.Data.DataColumn
    Friend WithEvents DataColumn3186 As System.Data.DataColumn
    Friend WithEvents DataColumn3187 As System.Data.DataColumn
    Friend WithEvents DataColumn3188 As System.Data.DataColumn
    Friend WithEvents DataColumn3189 As System.Data.DataColumn
    Friend WithEvents DataColumn3190 As System.Data.DataColumn
    Friend WithEvents DataColumn3191 As System.Data.DataColumn
    Friend WithEvents DataColumn3192 As System.Data.DataColumn
    Friend WithEvents DataColumn3193 As System.Data.DataColumn
    Friend WithEvents DataColumn3194 As System.Data.DataColumn
    Friend WithEvents DataColumn3195 As System.Data.DataColumn
    Friend WithEvents DataColumn3196 As System.Data.DataColumn
    Friend WithEvents DataColumn3197 As System.Data.DataColumn
    Friend WithEvents DataColumn3198 As System.Data.DataColumn
    Friend WithEvents DataColumn3199 As System.Data.DataColumn
    Friend WithEvents DataColumn3200 As System.Data.DataColumn
    Friend WithEvents DataColumn3201 As System.Data.DataColumn
    Friend WithEvents DataColumn3202 As System.Data.DataColumn
    Friend WithEvents DataColumn3203 As System.Data.DataColumn
    Friend WithEvents DataColumn3204 As System.Data.DataColumn
    Friend WithEvents DataColumn3205 As System.Data.DataColumn
    Friend WithEvents DataColumn3206 As System.Data.DataColumn
    Friend WithEvents DataColumn3207 As System.Data.DataColumn
    Friend WithEvents DataColumn3208 As System.Data.DataColumn
    Friend WithEvents DataColumn3209 As System.Data.DataColumn
    Friend WithEvents DataColumn3210 As System.Data.DataColumn
    Friend WithEvents DataColumn3211 As System.Data.DataColumn
    Friend WithEvents DataColumn3212 As System.Data.DataColumn
    Friend WithEvents DataColumn3213 As System.Data.DataColumn
    Friend WithEvents DataColumn3214 As System.Data.DataColumn
    Friend WithEvents DataColumn3215 As System.Data.DataColumn
    Friend WithEvents DataColumn3216 As System.Data.DataColumn
    Friend WithEvents DataColumn3217 As System.Data.DataColumn
    Friend WithEvents DataColumn3218 As System.Data.DataColumn
    Friend WithEvents DataColumn3219 As System.Data.DataColumn
    Friend WithEvents DataColumn3220 As System.Data.DataColumn
    Friend WithEvents DataColumn3221 As System.Data.DataColumn
    Friend WithEvents DataColumn3222 As System.Data.DataColumn
    Friend WithEvents DataColumn3223 As System.Data.DataColumn
    Friend WithEvents DataColumn3224 As System.Data.DataColumn
    Friend WithEvents DataColumn3225 As System.Data.DataColumn
    Friend WithEvents DataColumn3226 As System.Data.DataColumn
    Friend WithEvents DataColumn3227 As System.Data.DataColumn
    Friend WithEvents DataColumn3228 As System.Data.DataColumn
    Friend WithEvents DataColumn3229 As System.Data.DataColumn
End Class
