#!/bin/bash
# Starts the program: builds it, starts the membership stand-in and the PDF printer of stubs/,
# points the program at them (http_proxy, PATH) and runs it with Mono beside its kayit.mdb.
set -e
cd "$(dirname "$0")"
dotnet build src -nologo -v q
dotnet build stubs/uyelik -nologo -v q
stubs/yazici.sh
mono stubs/uyelik/bin/Debug/net48/uyelik.exe 18080 >> uyelik.log &
trap "kill $!" EXIT
export http_proxy=http://127.0.0.1:18080 PATH="$PWD/stubs:$PATH" MONO_IOMAP=all
cd src/bin/Debug/net48
mono paketsiparisbygalrario.exe
