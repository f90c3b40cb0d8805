#!/bin/bash
# Sample delivery: builds a data folder and a command file for ZalmeTra, the stand-in for what the
# tax administration delivers and for the program that starts ZalmeTra. Prints the path of the
# command file (the program deletes it once read: make a new one for each start).
#
#   make-sample.sh TYPE [-s] [-l RECIPIENT] [-y YEAR] [-d FOLDER]
#     TYPE  CAD, TF, TH, TP, PUB or IR
#     -s    service database (dataset number S01, read as "_S")
#     -l    recipient (L:): SERVICE, COMMUNE, CGRP, DEPARTEMENT or REGION; TP defaults to COMMUNE
#     -y    year of the dataset (default 2023)
#     -d    data folder (default ${TMPDIR:-/tmp}/zalmetra-sample-TYPE)
#
# The folder gets the admin database SQPX0NBL (src/Schema/admin.sql, desc_*.sql, admin.sql here),
# one SQLite database per line of communes.tsv (src/Schema/commune.sql and TYPE.sql here), the
# commune list communes.lst and the command file. The msjdt35 stand-in takes what it "decrypts"
# as clear text, so the command file and the list values are written in clear.
# User U: exemple, passwords M: and P: exemple (M: is the password of the idle login).
set -euo pipefail

here=$(cd "$(dirname "$0")" && pwd)
schema=$here/../../src/Schema

usage() { sed -n '6,11p' "$0" >&2; exit 2; }

[ $# -ge 1 ] || usage
type=$1; shift
case $type in CAD|TF|TH|TP|PUB|IR) ;; *) usage ;; esac
num=01 recipient= year=2023 dir=
while getopts sl:y:d: opt; do
    case $opt in
        s) num=S01 ;;
        l) recipient=$OPTARG ;;
        y) year=$OPTARG ;;
        d) dir=$OPTARG ;;
        *) usage ;;
    esac
done
# From 2011 the program refuses a TP command line without a recipient.
[ "$type" = TP ] && [ -z "$recipient" ] && recipient=COMMUNE
dir=${dir:-${TMPDIR:-/tmp}/zalmetra-sample-$type}
mkdir -p "$dir"
dir=$(cd "$dir" && pwd)/
dpt=990

# Memos are written pack('...') in clear; this packs them as AnalyseChaine does: a run of two
# or more "0" becomes Chr(232 + n) (n at most 9), of "$" Chr(190 + n) (n at most 41).
pack() {
    perl -CSD -pe '
        next if /^\s*--/;
        sub run { my $r = shift; my ($c, $cap, $base) = substr($r, 0, 1) eq "0" ? ("0", 9, 232) : ("\$", 41, 190);
                  my $n = length $r; my $o = "";
                  while ($n > $cap) { $o .= chr($base + $cap); $n -= $cap }
                  return $o . ($n == 1 ? $c : chr($base + $n)) }
        s/pack\(\x27((?:[^\x27]|\x27\x27)*)\x27\)/my $m = $1; $m =~ s{(0{2,}|\${2,})}{run($1)}ge; "\x27$m\x27"/ge'
}

# Lines before the first "-- @db" mark go to every database, the others to the named one.
section() { awk -v db="$2" '/^-- @db /{ cur = $3; next } cur == "" || cur == db' "$1"; }

rm -f "${dir}SQPX0NBL" "${dir}communes.lst" "${dir}commande"
cat "$schema/admin.sql" "$schema"/desc_*.sql "$here/admin.sql" | pack | sqlite3 -bail "${dir}SQPX0NBL"

grep -v '^#' "$here/communes.tsv" | while IFS=$'\t' read -r matricule name value db; do
    rm -f "$dir$db"
    { cat "$schema/commune.sql"; section "$here/$type.sql" "$db"; } | pack | sqlite3 -bail "$dir$db"
    # chargerBD: matricule TAB name TAB, 4 length bytes, the value, CR LF.
    value+=$'\t'"$db"
    n=${#value}
    printf '%s\t%s\t' "$matricule" "$name" >> "${dir}communes.lst"
    printf "$(printf '\\%03o\\%03o\\%03o\\%03o' $((n % 255)) $((n / 255 % 255)) $((n / 65025 % 255)) $((n / 16581375)))" >> "${dir}communes.lst"
    printf '%s\r\n' "$value" >> "${dir}communes.lst"
done

line="??${type}_${year}_${dpt}_${num} U:exemple M:exemple D:${dir} F:${dir}communes.lst P:exemple"
[ -n "$recipient" ] && line+=" L:$recipient"
printf '%s\r\n' "$line" > "${dir}commande"
echo "${dir}commande"
