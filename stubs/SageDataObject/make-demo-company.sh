#!/usr/bin/env bash
# Makes a demo company for the SDO stand-in (this folder): FOLDER gets a setup.dta of 20985 bytes
# (data version 21, below 22, so connecting needs no Windows service) with the company name at
# offset 3, and the plain records the program reads: user MANAGER with no password, tax rates,
# currencies, countries, departments, stock categories, stock items and customers.
# Usage: make-demo-company.sh FOLDER [COMPANY NAME]
set -euo pipefail
dir=${1:?usage: make-demo-company.sh FOLDER [COMPANY NAME]}
name=${2:-Demo Company Ltd}
mkdir -p "$dir"
printf '\0\0\0%s' "${name:0:60}" > "$dir/setup.dta"
truncate -s 20985 "$dir/setup.dta"

# records NAME: reads lines of '|'-separated cells (field names, field types, then one line a record)
records() { tr '|' '\t' > "$dir/$1.tsv"; }

records Users <<'T'
NAME|PASSWORD
String|String
MANAGER|
T
records SetupData <<T
NAME|COUNTRY_CODE
String|String
$name|GB
T
records CurrencyData <<'T'
CODE|NAME|EXCHANGE_RATE
String|String|Double
GBP|Pound Sterling|1
USD|US Dollar|1.27
EUR|Euro|1.17
T
records CountryCodeRecord <<'T'
CODE|NAME
String|String
GB|United Kingdom
IE|Ireland
FR|France
DE|Germany
US|United States
T
records DepartmentData <<'T'
DEPT_REF|NAME
Int32|String
1|Sales
2|Web Shop
3|Trade
T
records StockCategory <<'T'
NAME
String
Widgets
Gadgets
Services
T
records StockRecord <<'T'
STOCK_CODE|DESCRIPTION|SALES_PRICE|ITEM_TYPE|QTY_IN_STOCK|QTY_ALLOCATED|NOMINAL_CODE|TAX_CODE|STOCK_CAT|UNIT_OF_SALE
String|String|Double|Int32|Double|Double|String|Int32|Int32|String
WIDGET-01|Blue widget|4.99|0|100|0|4000|1|1|Each
WIDGET-02|Red widget|5.49|0|10|4|4000|1|1|Each
GADGET-01|Pocket gadget|19.99|0|25|0|4000|1|2|Each
FITTING|Fitting service|45|2|0|0|4900|1|3|Hour
T
records SalesRecord <<'T'
ACCOUNT_REF|NAME|ADDRESS_1|ADDRESS_3|ADDRESS_5|COUNTRY_CODE|CURRENCY|E_MAIL|TELEPHONE|DEF_TAX_CODE|BALANCE|CREDIT_LIMIT
String|String|String|String|String|String|Byte|String|String|Int32|Double|Double
ACME001|Acme Trading Ltd|1 High Street|Leeds|LS1 1AA|GB|0|orders@acme.example|0113 000 0000|1|0|5000
BRIGHT01|Bright Homes|22 Quay Road|Dublin|D02 X285|IE|2|buy@bright.example|01 000 0000|1|0|2500
T

# ControlData record 1 holds the tax codes T0 to T99 (rate and description).
{
  for i in $(seq 0 99); do printf 'T%s_RATE|T%s_DESCRIPTION|' "$i" "$i"; done; echo
  for i in $(seq 0 99); do printf 'Double|String|'; done; echo
  for i in $(seq 0 99); do
    case $i in
      0) printf '0|Zero rated|' ;; 1) printf '20|Standard rate|' ;; 2) printf '0|Exempt|' ;;
      5) printf '5|Reduced rate|' ;; 9) printf '0|Outside the scope of VAT|' ;; *) printf '0||' ;;
    esac
  done; echo
} | sed 's/|$//' | records ControlData
echo "Demo company \"$name\" made in $dir (user MANAGER, no password)"
