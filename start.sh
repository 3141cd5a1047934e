#!/usr/bin/env bash
# Starts SelmeLin under Mono on $DISPLAY from this checkout: builds the solution, registers the
# stand-ins from stubs/ (Excel under HKEY_CLASSES_ROOT, AquaPC's folder under the setting
# aquapc/setup/pfad, both where Mono keeps its registry) and runs the program in its folder.
set -e
cd "$(dirname "$0")"
dotnet build SelmeLin.sln -v q -nologo
mkdir -p /etc/mono/registry/ClassesRoot/excel.application
setup="$HOME/.mono/registry/CurrentUser/software/vb and vba program settings/aquapc/setup"
mkdir -p "$setup"
printf '<values>\n<value name="pfad"\ntype="string">%s</value>\n</values>\n' "$PWD/stubs/AquaPC/bin/Debug/net48" > "$setup/values.xml"
cd src/bin/Debug/net48
MONO_IOMAP=all LANG=de_DE.UTF-8 exec mono SelmeLin.exe
