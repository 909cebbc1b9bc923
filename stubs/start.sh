#!/bin/sh
# Starts the program under Mono on a new sample DiPS folder (laid out by stubs/sample.sh), with the SMS
# gateway stand-in listening on this machine for the account user,secret, reached through http_proxy, and
# its certificate (made by stubs/SmsGateway/certificate.sh) trusted by this run of the program alone.
# The arguments go to the program: /map opens MapWindow.
set -e
root=$(cd "$(dirname "$0")/.." && pwd)
dotnet build "$root/src/DordaRia.vbproj" -nologo -v q
dotnet build "$root/stubs/SmsGateway/SmsGateway.vbproj" -nologo -v q
folder=$(mktemp -d)
sh "$root/stubs/sample.sh" "$folder"
echo "Sample DiPS folder: $folder"
sh "$root/stubs/SmsGateway/certificate.sh" "$folder"
mono "$root/stubs/SmsGateway/bin/Debug/net48/SmsGateway.exe" 8025 user,secret "$folder/sent.txt" "$folder/gateway.pfx" &
gateway=$!
trap 'kill $gateway' EXIT
cd "$folder"
DIPS="$folder/DiPS" OUTOFDIPS="$folder/out" XDG_CONFIG_HOME="$folder" http_proxy=http://127.0.0.1:8025 mono "$root/src/bin/Debug/net48/DordaRia.exe" "$@" < /dev/null
