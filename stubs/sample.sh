#!/bin/sh
# Lays out a sample DiPS folder in the folder $1, from stubs/sample. The program builds its paths
# as DIPS & "\dips\...", and on this machine a backslash is an ordinary character in a file name,
# so with DIPS=$1/DiPS and OUTOFDIPS=$1/out the files here are named DiPS\dips\... (the database,
# the error report and the CSV header) and DiPS\DIPS\... (the reports that Choose Report knows).
set -e
sample=$(dirname "$0")/sample
mkdir -p "$1"
cp "$sample/ErrorReport.rpt" "$1/DiPS\\dips\\ErrorReport.rpt"
cp "$sample/DiPSHeader.CSV" "$1/DiPS\\dips\\DiPSHeader.CSV"
for report in Brarevo-Isotrak Brarevo-SundayRoutes-Isotrak "DiPS EAT Text Report" "DiPS Drivers Text Report" "Postcode Times"; do
    cp "$sample/$report.rpt" "$1/DiPS\\DIPS\\$report.rpt"
done
sqlite3 "$1/DiPS\\dips\\__CUSTOM__.mdb" < "$sample/routes.sql"
