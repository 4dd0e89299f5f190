#!/bin/bash
# Prints a stored bill as the host program does. With no arguments: the sample bill, to example/out/sample-bill.txt.
# Else: store code, series, number, date (yyyy-MM-dd), output path.
set -euo pipefail
cd "$(dirname "$0")/.."
bash prepare.sh sample
dotnet build example -o example/out -v q -nologo
[ $# -gt 0 ] || set -- 1 SC 101 2026-12-01 example/out/sample-bill.txt
mono example/out/Fennoren.Example.exe "$@"
