#!/usr/bin/env bash
# Starts Cave Net (P2CC2) against its stand-ins on 127.0.0.1: Python's http.server serves the
# spreadsheet exports of www/cavenet and the units archive (zipped from units/ here), and
# Python's smtpd DebuggingServer receives the feedback mail (printed to smtp.log).
set -e
here="$(cd "$(dirname "$0")" && pwd)"
port="${STUB_PORT:-8711}"
smtp="${STUB_SMTP_PORT:-8725}"
dotnet build "$here/../001_P2CC2/src/P2CC2.vbproj" -v q -nologo
bin="$here/../001_P2CC2/src/bin/Debug/net48"
(cd "$here/units" && rm -f "$here/www/CaveCreatorUnits.zip" && python3 -m zipfile -c "$here/www/CaveCreatorUnits.zip" */)
config="$bin/P2CC2.exe.config"
sed -i -e "s#https://docs.google.com/spreadsheets/d/SPREADSHEET_ID/export?format=tsv#http://127.0.0.1:$port/cavenet/version.tsv#" \
       -e "s#https://docs.google.com/spreadsheets/d/SPREADSHEET_ID_PLACEHOLDER/export?format=tsv#http://127.0.0.1:$port/cavenet/caves.tsv#" \
       -e "s#https://docs.google.com/spreadsheets/d/YOUR_SPREADSHEET_ID/export?format=csv#http://127.0.0.1:$port/cavenet/comments.csv#" \
       -e "s#https://files.example/downloads/CaveCreatorUnits.zip#http://127.0.0.1:$port/CaveCreatorUnits.zip#" \
       -e "s#<value>smtp.gmail.com</value>#<value>127.0.0.1</value>#" -e "s#<value>587</value>#<value>$smtp</value>#" \
       -e "s#<value>True</value>#<value>False</value>#" "$config"
python3 -m http.server --bind 127.0.0.1 "$port" --directory "$here/www" >/dev/null 2>&1 &
web=$!
python3 -u -m smtpd -n -c DebuggingServer "127.0.0.1:$smtp" >"$here/smtp.log" 2>&1 &
mail=$!
trap 'kill $web $mail' EXIT
export MONO_IOMAP=all
cd "$bin" && mono P2CC2.exe
