#!/bin/bash
# Starts the program, or with "test" runs the tests: builds, starts the membership stand-in and
# the PDF printer of stubs/, points the program at them (http_proxy, PATH, FONTCONFIG_FILE) and
# runs it with Mono beside its kayit.mdb.
set -e
cd "$(dirname "$0")"
dotnet build "$([ "$1" = test ] && echo tests || echo src)" -nologo -v q
dotnet build stubs/uyelik -nologo -v q
stubs/yazici.sh
mono stubs/uyelik/bin/Debug/net48/uyelik.exe 18080 >> uyelik.log &
trap "kill $!" EXIT
export http_proxy=http://127.0.0.1:18080 PATH="$PWD/stubs:$PATH" MONO_IOMAP=all FONTCONFIG_FILE="$PWD/stubs/fonts.conf"
if [ "$1" = test ]; then dotnet test tests --no-build; else cd src/bin/Debug/net48 && mono paketsiparisbygalrario.exe; fi
