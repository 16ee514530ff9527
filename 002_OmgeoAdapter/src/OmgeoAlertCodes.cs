/*
 * Holds two pipe-delimited text tables as constants and parses each, on request, into a new list
 * of typed records. One table gives a country name with two codes per line; the other gives, per
 * country, a code, five flag columns marked "X" or left blank, a method name and a description.
 * Each extract method splits its table into lines, splits each line on '|', trims every field and
 * copies the fields by position into a fresh object. Nothing is cached or shared between calls, so
 * the two methods can run in any order and as often as needed, each call re-parsing its constant.
 */
using System;
using System.Collections.Generic;

namespace OmgeoAdapter
{
    /// <summary>
    /// Has no instance fields, so an instance only gives access to the two extract methods over the
    /// compiled-in tables.
    /// </summary>
    public class OmgeoAlertCodes
    {
        /// <summary>
        /// One record per line in the form name|code|code, read by ExtractCoutryCodes as
        /// CountryName, AlertCode and ISOCode in that order. Being a verbatim string, its line
        /// endings are whatever the source file uses, which is why the parser accepts both "\n" and
        /// "\r\n". A country name must not contain '|', or every later field on that line would
        /// shift one place to the right.
        /// </summary>
        private const string AlertCountry = @"Afghanistan|AF|AF
Aland Islands|AX|AX
Albania|AL|AL
Algeria|DZ|DZ
American Samoa|AS|AS
Andorra|AD|AD
Angola|AO|AO
Anguilla|AI|AI
Antarctica|AQ|AQ
Antigua and Barbuda|AG|AG
Argentina|ARG|AR
Armenia|AM|AM
Aruba|AW|AW
Australia|AUS|AU
Austria|AUT|AT
Azerbaijan|AZ|AZ
Bahamas|BS|BS
Bahrain|BH|BH
Bangladesh|BGD|BD
Barbados|BB|BB
Belarus|BY|BY
Belgium|BEL|BE
Belize|BZ|BZ
Benin|BJ|BJ
Bermuda|BMU|BM
Bhutan|BT|BT
Bolivia|BO|BO
Bonaire, Saint Eustatius and Saba|BQ|BQ
Bosnia and Herzegovina|BA|BA
Botswana|BW|BW
Bouvet Island|BV|BV
Brazil|BRA|BR
British Indian Ocean|IO|IO
British Virgin Islands|VG|VG
Brunei Darussalam|BN|BN
Bulgaria|BG|BG
Burkina Faso|BF|BF
Burundi|BI|BI
Cambodia|KH|KH
Cameroon|CM|CM
Canada|CAN|CA
Cape Verde|CV|CV
Cayman Islands|CYM|KY
Central African Republics|CF|CF
Chad|TD|TD
Chile|CHL|CL
China|CHN|CN
Christmas Island|CX|CX
Cocos (Keeling) Islands|CC|CC
Colombia|COL|CO
Comoros Islands|KM|KM
Congo|CG|CG
Cook Islands|CK|CK
Costa Rica|CRI|CR
Cote D'Ivoire|CI|CI
Croatia|HR|HR
Curacao|CW|CW
Cyprus|CY|CY
Czech Republic|CZ|CZ
Democratic Republic of Congo|CD|CD
Denmark|DNK|DK
Djibouti|DJ|DJ
Dominica|DM|DM
Dominican Republic|DO|DO
Ecuador|ECU|EC
Egypt|EG|EG
El Salvador|SV|SV
Equatorial Guinea|GQ|GQ
Eritrea|ER|ER
Estonia|EE|EE
Ethiopia|ET|ET
Europe|EUR|EU
Faeroe Islands|FO|FO
Falkland Islands|FK|FK
Fiji|FJ|FJ
Finland|FIN|FI
France|FRA|FR
French Guiana|GF|GF
French Polynesia|PF|PF
French Southern Terr.|TF|TF
Gabon|GA|GA
Gambia|GM|GM
Georgia|GE|GE
Germany|DEU|DE
Ghana|GH|GH
Gibraltar|GI|GI
Greece|GRC|GR
Greenland|GL|GL
Grenada|GD|GD
Guadeloupe|GP|GP
Guam|GU|GU
Guatemala|GT|GT
Guernsey Channel Island|GG|GG
Guinea|GN|GN
Guinea Bissau|GW|GW
Guyana|GY|GY
Haiti|HT|HT
Heard and McDonald Islands|HM|HM
Honduras|HN|HN
Hong Kong|HKG|HK
Hungary|HUN|HU
Iceland|ISL|IS
India|IND|IN
Indonesia|IDN|ID
Iraq|IQ|IQ
Ireland|IRL|IE
Isle of Man|IM|IM
Israel|ISR|IL
Italy|ITA|IT
Jamaica|JM|JM
Japan|JPN|JP
Jersey Channel Island|JE|JE
Jordan|JO|JO
Kazakhstan|KZ|KZ
Kenya|KE|KE
Kiribati|KI|KI
Korea, Republic of (South)|KOR|KR
Kuwait|KW|KW
Kyrgyzstan|KG|KG
Laos, People's Democratic Republic of|LA|LA
Latvia|LV|LV
Lebanon|LB|LB
Lesotho|LS|LS
Liberia|LR|LR
Libyan Arab Jamahiriya Republic|LY|LY
Liechtenstein|LI|LI
Lithuania|LT|LT
Luxembourg|LUX|LU
Macau|MO|MO
Macedonia|MK|MK
Madagascar|MG|MG
Malawi|MW|MW
Malaysia|MYS|MY
Maldives|MV|MV
Mali|ML|ML
Malta|MT|MT
Marshall Islands|MH|MH
Martinique|MQ|MQ
Mauritania|MR|MR
Mauritius|MU|MU
Mayotte|YT|YT
Mexico|MEX|MX
Micronesia|FM|FM
Moldova|MD|MD
Monaco|MC|MC
Mongolia|MN|MN
Montenegro|ME|ME
Montserrat|MS|MS
Morocco|MAR|MA
Mozambique|MZ|MZ
Namibia|NA|NA
Nauru|NR|NR
Nepal|NP|NP
Netherlands|NLD|NL
New Caledonia|NC|NC
New Zealand|NZL|NZ
Nicaragua|NI|NI
Niger|NE|NE
Nigeria|NG|NG
Niue|NU|NU
Norfolk Island|NF|NF
Northern Mariana Islands|MP|MP
Norway|NOR|NO
Oman|OM|OM
Pakistan|PAK|PK
Palau|PW|PW
Palestinian Autonomous Area|PS|PS
Panama|PAN|PA
Papua New Guinea|PNG|PG
Paraguay|PY|PY
Peru|PER|PE
Philippines|PHL|PH
Pitcairn Island|PN|PN
Poland|POL|PL
Portugal|PRT|PT
Puerto Rico|PR|PR
Qatar|QA|QA
Reunion Island|RE|RE
Romania|ROM|RO
Russian Federation|RUS|RU
Rwanda|RW|RW
Saint Barthelemy|BL|BL
Saint Martin|MF|MF
Samoa|WSM|WS
San Marino|SM|SM
Sao Tome and Principe|ST|ST
Saudi Arabia|SAU|SA
Senegal|SN|SN
Serbia|RS|RS
Seychelles|SC|SC
Sierra Leone|SL|SL
Singapore|SGP|SG
Sint Maarten|SX|SX
Slovakia|SK|SK
Slovenia|SI|SI
Solomon Islands|SB|SB
Somalia|SO|SO
South Africa|ZAF|ZA
Spain|ESP|ES
Sri Lanka|LKA|LK
St. Georgia Islands|GS|GS
St. Helena|SH|SH
St. Kitts and Nevis|KN|KN
St. Lucia|LC|LC
St. Pierre and Miquelon|PM|PM
St. Vincent and the Grenadines|VC|VC
Suriname|SR|SR
Svalbard and Jan Mayen Islds|SJ|SJ
Swaziland|SZ|SZ
Sweden|SWE|SE
Switzerland|CHE|CH
Taiwan|TWN|TW
Tajikistan|TJ|TJ
Tanzania|TZ|TZ
Thailand|THA|TH
Timor-Leste|TL|TL
Togo|TG|TG
Tokelau|TK|TK
Tonga|TO|TO
Trinidad and Tobago|TTO|TT
Tunisia|TN|TN
Turkey|TUR|TR
Turkmenistan|TM|TM
Turks and Caicos Islands|TC|TC
Tuvalu|TV|TV
Uganda|UG|UG
Ukraine|UA|UA
United Arab Emirates|AE|AE
United Kingdom|GBR|GB
United States|USA|US
US Minor Outlying Isles|UM|UM
US Virgin Islands|VI|VI
Uruguay|UY|UY
Uzbekistan|UZ|UZ
Vanuatu|VU|VU
Vatican City State|VA|VA
Venezuela|VEN|VE
Vietnam|VNM|VN
Wallis and Futuna Islands|WF|WF
Western Sahara|EH|EH
Yemen|YE|YE
Zambia|ZM|ZM
Zimbabwe|ZW|ZW
";

        /// <summary>
        /// Nine '|' separated fields per line, each field except the last followed by a tab that
        /// Trim removes when parsing. Fields 2 to 6 hold "X" or nothing and become booleans; field
        /// 7 is the method name and field 8 the description. A country can have several lines, and
        /// one method name can appear under several countries, for example CREST under IE, LU and
        /// GB; all lines are kept as separate entries. Lines are joined with explicit "\r\n", and
        /// the string ends with one, leaving an empty last piece that the parser drops.
        /// </summary>
        private const string AlertMethodByCountry =
            "ARGENTINA\t|AR\t|\t|X\t|X\t|\t|X\t|CRYL\t|Central de Registracion  y Liquidacion de Titulos\r\n" +
            "ARGENTINA\t|AR\t|X\t|X\t|X\t|X\t|X\t|CVSA\t|Caja de Valores S.A.\r\n" +
            "AUSTRALIA\t|AU\t|\t|X\t|X\t|X\t|X\t|AUSTRACLEAR\t|Austraclear Limited\r\n" +
            "AUSTRALIA\t|AU\t|X\t|\t|\t|\t|X\t|CHESS\t|Clearing House Electronic Subregister System\r\n" +
            "AUSTRIA\t|AT\t|X\t|X\t|X\t|X\t|X\t|OKB_AG\t|Oesterreichische Kontrollbank AG\r\n" +
            "BAHRAIN\t|BH\t|X\t|X\t|X\t|\t|X\t|BSE\t|Bahrain Stock Exchange\r\n" +
            "BANGLADESH\t|BD\t|X\t|X\t|X\t|\t|X\t|DSE\t|Dhaka Stock Exchange LTD\r\n" +
            "BARBADOS\t|BB\t|X\t|\t|\t|\t|X\t|BCSD\t|Barbados Central Securities Depository\r\n" +
            "BELGIUM\t|BE\t|\t|X\t|X\t|X\t|X\t|BNB\t|Banque Nationale de Belgique\r\n" +
            "BELGIUM\t|BE\t|X\t|X\t|X\t|\t|X\t|EURONEXT\t|Euronext Belgium\r\n" +
            "BELGIUM\t|BE\t|X\t|X\t|X\t|\t|X\t|EURONEXTSBI\t|Euronext Belgium\r\n" +
            "BENIN\t|BJ\t|X\t|\t|\t|\t|X\t|DCBRBENIN\t|Dépositaire Central/Banque de Reglement\r\n" +
            "BERMUDA\t|BM\t|X\t|X\t|X\t|\t|X\t|BMSE\t|Bermuda Stock Exchange LTD\r\n" +
            "BOLIVIA\t|BO\t|X\t|X\t|X\t|\t|X\t|BBV\t|Bolsa Boliviana de Valores S.A.\r\n" +
            "BOTSWANA\t|BW\t|X\t|X\t|X\t|\t|X\t|BOSE\t|Botswana Stock Exchange\r\n" +
            "BRAZIL\t|BR\t|X\t|\t|\t|\t|X\t|BOVESPA\t|Companhia Brasilieira de Liquidacao e Custodia\r\n" +
            "BRAZIL\t|BR\t|\t|X\t|X\t|\t|X\t|CETIP\t|Center for the Custody and Financial Settlement of Securities\r\n" +
            "BRAZIL\t|BR\t|\t|X\t|X\t|\t|X\t|SELIC\t|Special Settlement and Custody System\r\n" +
            "BULGARIA\t|BG\t|\t|X\t|X\t|\t|X\t|BUNB\t|Bulgarian National Bank\r\n" +
            "BULGARIA\t|BG\t|X\t|X\t|X\t|\t|X\t|CDAD\t|Tzentralen  Depozitar AD\r\n" +
            "BURKINA FASO\t|BF\t|X\t|\t|\t|\t|X\t|DCBRBURK\t|Dépositaire Central/Banque de Règlement (DCBR Burkina Faso)\r\n" +
            "CANADA\t|CA\t|X\t|X\t|X\t|X\t|X\t|CDS\t|The Canadian Depository for Securities Limited\r\n" +
            "CHILE\t|CL\t|X\t|X\t|X\t|X\t|X\t|DCVSA\t|Depósito Central de Valores S.A.\r\n" +
            "CHINA\t|CN\t|\t|\t|X\t|\t|\t|CCDC\t|China Central Depository & Clearing  Co., Ltd.\r\n" +
            "CHINA\t|CN\t|X\t|X\t|X\t|\t|X\t|SHANGHAI\t|Shanghai Securities Central Clearing  & Registering Corporation\r\n" +
            "CHINA\t|CN\t|\t|X\t|X\t|X\t|X\t|SHCH\t|Shanghai Clearing House Co.\r\n" +
            "CHINA\t|CN\t|X\t|X\t|X\t|\t|X\t|SHENZHEN\t|Shenzhen Securities  Clearing Co. Ltd\r\n" +
            "COLUMBIA\t|CO\t|\t|X\t|X\t|\t|X\t|DCV\t|Deposito Central de Valores\r\n" +
            "COLUMBIA\t|CO\t|X\t|X\t|X\t|X\t|X\t|DECEVAL\t|Deposito Centralizado de Valores\r\n" +
            "COSTA RICA\t|CR\t|X\t|X\t|X\t|X\t|X\t|CEVAL\t|Central de Valores, S.A.\r\n" +
            "COTE D'IVOIRE\t|CI\t|X\t|X\t|X\t|\t|X\t|BRVI\t|Bourse Regionale des Valeurs Immobilieres S.A.\r\n" +
            "CROATIA\t|HR\t|X\t|X\t|X\t|\t|X\t|SDA\t|Sredisnja Depozitarna Agencija d.d.\r\n" +
            "CYPRUS\t|CY\t|X\t|X\t|X\t|X\t|X\t|CYPSE\t|Cyprus Stock Exchange - Clearing and Settlement\r\n" +
            "CZECH REPUBLIC\t|CZ\t|\t|\t|\t|X\t|X\t|CNB\t|Czech National Bank (TKD System)\r\n" +
            "CZECH REPUBLIC\t|CZ\t|X\t|X\t|X\t|\t|X\t|UNIVYC\t|UNIVYC PLC\r\n" +
            "DENMARK\t|DK\t|X\t|X\t|X\t|X\t|X\t|VP\t|VP A/S - the Danish Securities Centre\r\n" +
            "DOMINICAN REPUBLIC\t|DO\t|X\t|X\t|X\t|X\t|X\t|CEVALDOM\t|Central de Valores Dominicana C Pora\r\n" +
            "ECUADOR\t|EC\t|X\t|X\t|X\t|X\t|X\t|DECEVALE\t|Deposito Centralizado de Valores Decevale SA\r\n" +
            "EGYPT\t|EG\t|\t|X\t|X\t|\t|X\t|CBEGYPT\t|Central Bank of Egypt\r\n" +
            "EGYPT\t|EG\t|X\t|X\t|X\t|\t|X\t|EGYPTCSD\t|Misr for Clearing, Settlement and Depository\r\n" +
            "EL SALVADOR\t|SV\t|X\t|X\t|X\t|X\t|X\t|CDV\t|Central de Deposito de Valores de El Salvador SA\r\n" +
            "ESTONIA\t|EE\t|X\t|X\t|X\t|X\t|X\t|ESTCSD\t|Estonian CSD\r\n" +
            "FINLAND\t|FI\t|X\t|X\t|X\t|X\t|X\t|APC\t|Finnish Central Securities Depository Ltd\r\n" +
            "FRANCE\t|FR\t|X\t|X\t|X\t|X\t|X\t|EUROFRAN\t|Euroclear France\r\n" +
            "FRANCE\t|FR\t|X\t|X\t|X\t|X\t|X\t|EUROFRANSBI\t|Euroclear France\r\n" +
            "GERMANY\t|DE\t|X\t|X\t|X\t|X\t|X\t|CLEARGER\t|Clearstream Banking Frankfurt\r\n" +
            "GHANA\t|GH\t|X\t|X\t|X\t|\t|X\t|GUANASE\t|Ghana Stock Exchange\r\n" +
            "GHANA\t|GH\t|\t|X\t|X\t|X\t|X\t|BAG\t|Bank of Ghana\r\n" +
            "GREECE\t|GR\t|\t|X\t|X\t|\t|X\t|BOG\t|Bank of Greece\r\n" +
            "GREECE\t|GR\t|X\t|X\t|X\t|\t|X\t|GREECECSD\t|Central Securities Depository S.A.\r\n" +
            "GUATEMALA\t|GT\t|X\t|X\t|X\t|X\t|X\t|GUATBVN\t|Bolsa de Valores Nacional SA\r\n" +
            "GUATEMALA\t|GT\t|\t|X\t|X\t|X\t|X\t|GUATCBSA\t|Corporation Bursatil SA\r\n" +
            "HONDURAS\t|HN\t|X\t|X\t|X\t|\t|X\t|CEHVAL\t|Central Hondurena de Valores y Liquidacion\r\n" +
            "HONG KONG\t|HK\t|\t|X\t|X\t|X\t|X\t|CMU\t|Central Moneymarkets Unit (CMU) Hong Kong\r\n" +
            "HONG KONG\t|HK\t|X\t|\t|\t|\t|X\t|CCASS\t|Hongkong Securities Clearing Company Limited\r\n" +
            "HUNGARY\t|HU\t|X\t|X\t|X\t|X\t|X\t|KELER\t|Központi Elszámolóház és Értéktár Rt\r\n" +
            "ICELAND\t|IS\t|X\t|X\t|X\t|X\t|X\t|VBSI\t|Icelandic Securities Depository Ltd\r\n" +
            "INDIA\t|IN\t|X\t|\t|\t|X\t|X\t|INCSD\t|Central Depository Services Limited (CDS)\r\n" +
            "INDIA\t|IN\t|X\t|X\t|X\t|X\t|X\t|NSDL\t|National Securities Depository Ltd\r\n" +
            "INDIA\t|IN\t|\t|X\t|X\t|\t|X\t|RBI\t|The Reserve Bank of India\r\n" +
            "INDONESIA\t|ID\t|\t|X\t|X\t|\t|X\t|BIND\t|Bank Indonesia\r\n" +
            "INDONESIA\t|ID\t|X\t|X\t|X\t|X\t|X\t|KSEI\t|PT Kustodian Sentral  Efek Indonesia\r\n" +
            "IRELAND\t|IE\t|X\t|X\t|X\t|X\t|X\t|CREST\t|Euroclear UK and Ireland LTD\r\n" +
            "IRELAND\t|IE\t|\t|X\t|X\t|\t|X\t|IRCLEAR\t|Euroclear Bank on behalf of Central Bank of Ireland\r\n" +
            "ISRAEL\t|IL\t|X\t|X\t|X\t|\t|X\t|ISTASE\t|TASE Clearing house\r\n" +
            "ITALY\t|IT\t|X\t|X\t|X\t|X\t|X\t|MONLETOL\t|Monte Titoli spa\r\n" +
            "JAMAICA\t|JM\t|X\t|X\t|X\t|X\t|X\t|JCSD\t|Jamaica Central Securities Depository\r\n" +
            "JAPAN\t|JP\t|\t|X\t|X\t|\t|X\t|BOJ_NET\t|The Bank of Japan\r\n" +
            "JAPAN\t|JP\t|X\t|X\t|X\t|\t|X\t|JASDEC\t|Japan Securities Depository Centre\r\n" +
            "JORDAN\t|JO\t|X\t|X\t|X\t|X\t|X\t|SDC\t|Securities Depository Center\r\n" +
            "KAZAKHSTAN\t|KZ\t|X\t|X\t|X\t|X\t|X\t|KZCDS\t|The Central Depository of Securities\r\n" +
            "KENYA\t|KE\t|\t|X\t|X\t|X\t|X\t|CBK\t|Central Bank of Kenya - CDS\r\n" +
            "KENYA\t|KE\t|X\t|\t|\t|\t|X\t|NSE\t|Nairobi+C126 Stock Exchange\r\n" +
            "KOREA, SOUTH\t|KR\t|X\t|X\t|X\t|X\t|X\t|KSCC\t|Korea Securities Depository\r\n" +
            "KUWAIT\t|KW\t|X\t|X\t|X\t|\t|X\t|KWCC\t|Kuwait Clearing Company S.A.K.\r\n" +
            "LATVIA\t|LV\t|\t|X\t|X\t|X\t|X\t|LCDFI\t|Latvijas Centralais Depozitarijs\r\n" +
            "LATVIA\t|LV\t|X\t|X\t|X\t|X\t|X\t|LVLCD\t|Latvijas Centralais Depozitarijs\r\n" +
            "LEBANON\t|LB\t|\t|X\t|X\t|\t|X\t|BDL\t|Banque du Liban\r\n" +
            "LEBANON\t|LB\t|X\t|X\t|X\t|X\t|X\t|CCCFLME\t|Custodian and Clearing Centre of Financial Instruments  for Lebanon and the Middle East\r\n" +
            "LIECHTENSTEIN\t|LI\t|X\t|X\t|X\t|\t|X\t|SEGA\t|SEGAINTERSETTLE AG\r\n" +
            "LITHUANIA\t|LT\t|X\t|X\t|X\t|X\t|X\t|LCVPD\t|Lietuvos Centrinio Vertybiniu Popieriu Depozitoriumo\r\n" +
            "LUXEMBOURG\t|LU\t|X\t|X\t|X\t|X\t|X\t|CREST\t|Euroclear UK and Ireland  LTD\r\n" +
            "LUXEMBOURG\t|LU\t|X\t|X\t|X\t|X\t|X\t|DTC\t|Depository Trust Company\r\n" +
            "LUXEMBOURG\t|LU\t|X\t|X\t|X\t|X\t|X\t|EUROFRAN\t|Euroclear France\r\n" +
            "LUXEMBOURG\t|LU\t|\t|X\t|X\t|X\t|X\t|FEDWIRE\t|Federal Reserve Bank\r\n" +
            "LUXEMBOURG\t|LU\t|\t|X\t|X\t|\t|X\t|LUXCSD\t|LuxCSD S.A.\r\n" +
            "LUXEMBOURG\t|LU\t|\t|X\t|X\t|\t|X\t|VPL\t|VP LUX\r\n" +
            "MACEDONIA\t|MK\t|X\t|X\t|X\t|\t|X\t|MKCSD\t|Central Securities Depository AD Skopje\r\n" +
            "MALAYSIA\t|MY\t|\t|X\t|X\t|X\t|X\t|BNM\t|Bank Negara Malaysia\r\n" +
            "MALAYSIA\t|MY\t|X\t|X\t|X\t|\t|X\t|SCANS\t|Malaysian Central Depository Sdn Bhd\r\n" +
            "MALI\t|ML\t|X\t|\t|\t|\t|X\t|DCBRMALI\t|Dépositaire Central/Banque de Règlement\r\n" +
            "MALTA\t|MT\t|X\t|X\t|X\t|\t|X\t|MALTACDS\t|The Central Securities Depository\r\n" +
            "MAURITIUS\t|MU\t|X\t|X\t|X\t|X\t|X\t|MAUCDS\t|Central Depository  & Settlement  Co. Ltd\r\n" +
            "MEXICO\t|MX\t|X\t|X\t|X\t|X\t|X\t|INDEVAL\t|S.D. INDEVAL, S.A. DE C.V.\r\n" +
            "MOROCCO\t|MA\t|X\t|X\t|X\t|\t|X\t|MAROCLEAR\t|Maroclear\r\n" +
            "NAMIBIA\t|NA\t|X\t|X\t|X\t|\t|X\t|NAMSE\t|Namibian Stock Exchange\r\n" +
            "NETHERLANDS, THE\t|NL\t|X\t|X\t|X\t|X\t|X\t|NECIGEF\t|Euroclear Netherlands\r\n" +
            "NETHERLANDS, THE\t|NL\t|X\t|X\t|X\t|X\t|X\t|NECIGEFSBI\t|Euroclear Netherlands\r\n" +
            "NEW ZEALAND\t|NZ\t|\t|X\t|X\t|X\t|X\t|AUSTRACLEAR\t|Austraclear Limited\r\n" +
            "NEW ZEALAND\t|NZ\t|X\t|\t|\t|\t|X\t|FASTER\t|New Zealand Stock Exchange\r\n" +
            "NEW ZEALAND\t|NZ\t|X\t|X\t|X\t|X\t|X\t|NZCSD\t|New Zealand Central Securities Depository\r\n" +
            "NICARAGUA\t|NI\t|X\t|X\t|X\t|X\t|X\t|CENIVAL\t|Central Nicaraguense de Valores\r\n" +
            "NIGER\t|NE\t|X\t|\t|\t|\t|X\t|DCBRNIGER\t|Dépositaire Central/Banque de Règlement\r\n" +
            "NIGERIA\t|NG\t|X\t|X\t|X\t|X\t|X\t|CSCS\t|Central Securities Clearing System Ltd\r\n" +
            "NORWAY\t|NO\t|X\t|X\t|X\t|X\t|X\t|VPS\t|Verdipapirsentralen\r\n" +
            "OMAN\t|OM\t|X\t|X\t|X\t|\t|X\t|MDSRC\t|The Muscat Depository and Securities Registration Company\r\n" +
            "PAKISTAN\t|PK\t|X\t|X\t|X\t|\t|X\t|PAKCDS\t|Central Depository Company of Pakistan Ltd.\r\n" +
            "PAKISTAN\t|PK\t|\t|X\t|X\t|\t|X\t|PAKSB\t|The State Bank of Pakistan\r\n" +
            "PALESTINIAN AUTONOMOUS AREA\t|PS\t|X\t|X\t|X\t|\t|X\t|PSECDS\t|Clearing, Depository and Settlement Department\r\n" +
            "PANAMA\t|PA\t|X\t|X\t|X\t|\t|X\t|LATINCLEAR\t|Central Latinoamericana de Valores,  S. A.\r\n" +
            "PARAGUAY\t|PY\t|X\t|X\t|X\t|X\t|X\t|BVPASA\t|Bolsa de Valores y Productos  de Asuncion SA\r\n" +
            "PERU\t|PE\t|X\t|X\t|X\t|X\t|X\t|CAVAL\t|Caja de Valores y Productos  de Asuncion  SA\r\n" +
            "PHILIPPINES\t|PH\t|\t|\t|X\t|\t|\t|PBTR\t|Philippine Bureau of the Treasury\r\n" +
            "PHILIPPINES\t|PH\t|X\t|X\t|X\t|X\t|X\t|PCD\t|Philippine Central Depository, Inc.\r\n" +
            "POLAND\t|PL\t|\t|\t|\t|X\t|X\t|NBP\t|National Bank of Poland\r\n" +
            "POLAND\t|PL\t|X\t|X\t|X\t|\t|X\t|PLKDPW\t|Krajowy Depozyt Papierow Wartosciowych\r\n" +
            "PORTUGAL\t|PT\t|\t|\t|\t|X\t|X\t|BPCOMD\t|Banco de Portugal Credit Operations and Markets Department\r\n" +
            "PORTUGAL\t|PT\t|X\t|X\t|X\t|\t|X\t|CAMBIUM\t|Interbolsa\r\n" +
            "PORTUGAL\t|PT\t|X\t|X\t|X\t|\t|X\t|PEXSETTLE\t|PEXsettle\r\n" +
            "QATAR\t|QA\t|X\t|X\t|X\t|\t|X\t|DSM\t|Doha Securities Market\r\n" +
            "ROMANIA\t|RO\t|X\t|X\t|X\t|X\t|X\t|DCSA\t|Depozitarul Centrum S.A.\r\n" +
            "ROMANIA\t|RO\t|\t|\t|\t|X\t|X\t|NBO\t|National Bank of Romania\r\n" +
            "RUSSIAN FED\t|RU\t|X\t|X\t|X\t|\t|X\t|NDC\t|National Settlement Depository\r\n" +
            "SAUDI ARABIA\t|SA\t|X\t|\t|\t|\t|X\t|TSSM\t|Tadawul Saudi Stock Market\r\n" +
            "SENEGAL\t|SN\t|X\t|\t|\t|\t|X\t|DCBRSENEGAL\t|Dépositaire Central/Banque de Règlement\r\n" +
            "SERBIA\t|RS\t|X\t|X\t|X\t|\t|X\t|CSDC\t|Central Securities Depository and Clearing House\r\n" +
            "SINGAPORE\t|SG\t|\t|X\t|X\t|\t|X\t|MAS\t|The Monetary Authority of Singapore\r\n" +
            "SINGAPORE\t|SG\t|X\t|X\t|X\t|\t|X\t|SCCS\t|The Central Depository (Pte) Limited\r\n" +
            "SLOVAKIA\t|SK\t|X\t|X\t|X\t|X\t|X\t|SCP\t|Centralny Depozitar Cennych Papierov SR, A.S.\r\n" +
            "SLOVENIA\t|SI\t|X\t|X\t|X\t|X\t|X\t|KDD\t|Centralna  Klirinsko Depotna Druzba d.d.\r\n" +
            "SOUTH AFRICA\t|ZA\t|X\t|X\t|X\t|\t|X\t|JSE\t|STRATE Ltd\r\n" +
            "SPAIN\t|ES\t|X\t|X\t|X\t|\t|X\t|BOL\t|Bolsa de Bilbao\r\n" +
            "SPAIN\t|ES\t|X\t|X\t|X\t|\t|X\t|IBCLREQSCLV\t|Iberclear  (Equities and other SCLV eligible trades)\r\n" +
            "SPAIN\t|ES\t|\t|X\t|X\t|X\t|X\t|IBCLRGDAIAF\t|Iberclear (Governent Debt and AIAF trades)\r\n" +
            "SPAIN\t|ES\t|X\t|X\t|X\t|\t|X\t|IBCLRLT\t|Iberclear (Latibex Trades)\r\n" +
            "SPAIN\t|ES\t|X\t|X\t|X\t|X\t|X\t|IBERCLEAR\t|Iberclear\r\n" +
            "SRI LANKA\t|lk\t|\t|X\t|X\t|\t|X\t|CBSL\t|Central Bank of Sri Lanka\r\n" +
            "SRI LANKA\t|LK\t|X\t|X\t|X\t|\t|X\t|CDSLK\t|Central Depository Systems (Pvt) Ltd\r\n" +
            "SWAZILAND\t|SZ\t|X\t|X\t|X\t|\t|X\t|CBS\t|Central Bank of Swaziland\r\n" +
            "SWEDEN\t|SE\t|X\t|X\t|X\t|X\t|X\t|VPC\t|Vardepapperscentralen VPC AB\r\n" +
            "SWITZERLAND\t|CH\t|X\t|X\t|X\t|X\t|X\t|SEGA\t|SEGAINTERSETTLE AG\r\n" +
            "TAIWAN\t|TW\t|\t|X\t|X\t|\t|X\t|CBC\t|Central Bank of China\r\n" +
            "TAIWAN\t|TW\t|X\t|X\t|X\t|\t|X\t|TSCDC\t|Taiwan Securities  Central Depository Co., Ltd.\r\n" +
            "THAILAND\t|TH\t|\t|X\t|X\t|\t|X\t|BTB\t|Bank of Thailand, Bangkok\r\n" +
            "THAILAND\t|TH\t|X\t|X\t|X\t|\t|X\t|SET\t|Thailand Securities  Depository Co., Ltd.\r\n" +
            "TOGO\t|TG\t|X\t|\t|\t|\t|X\t|DCBRTOGO\t|Dépositaire Central/Banque de Règlement\r\n" +
            "TRINIDAD/TOBAGO\t|TT\t|X\t|X\t|X\t|\t|X\t|TTCSD\t|Trinidad and Tobago Central Securities Depository\r\n" +
            "TUNISIA\t|TN\t|X\t|X\t|X\t|\t|X\t|STICODEVAM\t|Societe Tunisienne Interprofessionnelle  pour la Compensation et le Depot des Valeurs Mobilieres\r\n" +
            "TURKEY\t|TR\t|\t|\t|X\t|X\t|X\t|CBT\t|Central Bank of Turkey\r\n" +
            "TURKEY\t|TR\t|X\t|X\t|X\t|X\t|X\t|IMKB\t|IMKB Takas ve Saklama Bankasi A. S.\r\n" +
            "U.A.E.\t|AE\t|X\t|X\t|X\t|\t|X\t|ADSM\t|Abu Dhabi Stock Market\r\n" +
            "U.A.E.\t|AE\t|X\t|X\t|X\t|\t|X\t|DFM\t|Dubai Financial Market\r\n" +
            "U.A.E.\t|AE\t|X\t|X\t|X\t|\t|X\t|DIFX\t|Dubai International Financial Exchange Ltd.\r\n" +
            "UGANDA\t|UG\t|\t|X\t|X\t|\t|X\t|BOU\t|Bank of Uganda\r\n" +
            "UGANDA\t|UG\t|X\t|\t|\t|\t|X\t|USE\t|Uganda Securities Exchange\r\n" +
            "UKRAINE\t|UA\t|\t|X\t|X\t|\t|X\t|NBU\t|National Bank of Ukraine\r\n" +
            "UKRAINE\t|UA\t|X\t|X\t|X\t|X\t|X\t|UKRNDS\t|National Depository System\r\n" +
            "UNITED KINGDOM\t|GB\t|X\t|X\t|X\t|X\t|X\t|CREST\t|Euroclear UK and Ireland  LTD\r\n" +
            "UNITED STATES\t|US\t|X\t|X\t|X\t|X\t|X\t|DTC\t|Depository Trust Company\r\n" +
            "UNITED STATES\t|US\t|\t|X\t|X\t|X\t|X\t|FEDWIRE1\t|Federal Reserve Bank\r\n" +
            "URUGUAY\t|UY\t|\t|X\t|X\t|\t|X\t|BCDU\t|Banco Central del Uruguay\r\n" +
            "VENEZUELA\t|VE\t|\t|X\t|X\t|\t|X\t|BCV\t|Banco Central de Venezuela\r\n" +
            "VENEZUELA\t|VE\t|X\t|\t|\t|\t|X\t|CVV\t|Caja Venezolana de Valores\r\n" +
            "ZAMBIA\t|ZM\t|\t|X\t|X\t|X\t|X\t|BOZ\t|Bank of Zambia\r\n" +
            "ZAMBIA\t|ZM\t|X\t|X\t|X\t|\t|X\t|LUSECDS\t|LuSE Central Shares Depository\r\n" +
            "ZIMBABWE\t|ZW\t|X\t|X\t|X\t|\t|X\t|ZSE\t|Zimbabwe Stock Exchange\r\n";

        /// <summary>
        /// Builds a new list with one CountryCode per non-empty line of AlertCountry, in the order
        /// the lines appear. Example: "Argentina|ARG|AR" gives CountryName "Argentina", AlertCode
        /// "ARG" and ISOCode "AR". A line with fewer than three fields would throw
        /// IndexOutOfRangeException; fields beyond the third are ignored.
        /// </summary>
        public List<CountryCode> ExtractCoutryCodes()
        {
            List<CountryCode> lst = new List<CountryCode>();

            // With string separators, a "\r\n" pair is consumed as one separator rather than
            // leaving a stray '\r'. RemoveEmptyEntries drops the empty piece after the final line
            // break and any blank lines, so no record is made with empty fields.
            foreach (string s in AlertCountry.Split(new string[] { "\n", "\r\n" }, StringSplitOptions.RemoveEmptyEntries))
            {
                // Splitting on '|' alone, so each field keeps any surrounding whitespace until the
                // Trim calls below.
                var sA = s.Split('|');

                CountryCode cc = new CountryCode();
                // Trim removes only leading and trailing whitespace, so case, spelling and inner
                // spaces of each field are kept as written.
                cc.CountryName = sA[0].Trim();
                // The second field may be two or three letters, for example "ARG" for Argentina
                // but "AF" for Afghanistan; it is stored as is, with no length check.
                cc.AlertCode = sA[1].Trim();
                // The third field is two letters in every line of the table, unlike the second.
                cc.ISOCode = sA[2].Trim();

                // Duplicates are not filtered, so the list length equals the number of non-empty
                // lines.
                lst.Add(cc);
            }

            return lst;
        }

        /// <summary>
        /// Builds a new list with one AlertMethodByCountry per line of the constant of the same
        /// name, in table order. In the declaration and the new expression below, the name is
        /// looked up as a type, so it means the type AlertMethodByCountry; in
        /// AlertMethodByCountry.Split it is looked up as a member and means the string constant. A
        /// line with fewer than nine fields would throw IndexOutOfRangeException.
        /// </summary>
        public List<AlertMethodByCountry> ExtractAlertMethodByCountry()
        {
            List<AlertMethodByCountry> lst = new List<AlertMethodByCountry>();

            // Same line splitting as ExtractCoutryCodes; here every line ends in "\r\n", and the
            // trailing empty piece is removed by RemoveEmptyEntries.
            foreach (string s in AlertMethodByCountry.Split(new string[] { "\n", "\r\n" }, StringSplitOptions.RemoveEmptyEntries))
            {
                // Fields come out with trailing tabs, for example "AU\t"; every assignment below
                // trims before use.
                var sA = s.Split('|');

                AlertMethodByCountry amc = new AlertMethodByCountry();

                // Country names here are upper case and worded differently from AlertCountry (for
                // example "RUSSIAN FED" versus "Russian Federation"), so matching the two lists by
                // name would need its own mapping.
                amc.Country = sA[0].Trim();
                // Kept as written after trimming, with no case change, so a comparison against the
                // two-letter codes from ExtractCoutryCodes depends on the exact case in each line.
                amc.Code = sA[1].Trim();
                // A flag is true only when the trimmed field is exactly "X"; an empty field, a
                // lower-case "x" or any other text gives false. Example:
                // "AUSTRALIA\t|AU\t|X\t|\t|\t|\t|X\t|CHESS\t|..." gives EQU true, CorpFI false,
                // GovtFI false, MM false and Unsp true.
                amc.EQU = sA[2].Trim() == "X" ? true : false;
                // The flag fields are read strictly by position, so an added or missing '|'
                // earlier in a line moves every later flag to the wrong property without any
                // error.
                amc.CorpFI = sA[3].Trim() == "X" ? true : false;
                amc.GovtFI = sA[4].Trim()== "X" ? true : false;
                amc.MM = sA[5].Trim() == "X" ? true : false;
                amc.Unsp = sA[6].Trim() == "X" ? true : false;
                // The method name is not unique across lines: the same value, such as CREST or
                // DTC, may belong to several countries and carry different flag sets.
                amc.AlertMethod = sA[7].Trim();
                // The description is the last field, and anything after a ninth '|' would be
                // ignored, so a description must not contain '|'.
                amc.Description = sA[8].Trim();

                // Every line yields an entry, including several for one country and repeated
                // method names.
                lst.Add(amc);

            }

            // Callers get a new list on each call, so changes they make to it or its items do not
            // affect later calls.
            return lst;
        }
    }
}
