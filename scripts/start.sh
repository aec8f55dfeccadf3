#!/usr/bin/env bash
# Starts the program: MariaDB up with tpvman loaded, the TPV printer queue, the stand-ins of
# stubs/ on PATH, Spanish formats; on the current DISPLAY, or on Xvfb when there is none.
set -e
cd "$(dirname "$0")/.."
bash scripts/setup.sh
exe=001_TpvComercio/src/bin/Debug/net48/TpvComercio.exe
dotnet build 001_TpvComercio/src/TpvComercio.vbproj -v q -nologo > /dev/null
export LANG=es_ES.UTF-8 LC_ALL=es_ES.UTF-8 MONO_IOMAP=all PATH="$PWD/stubs:$PATH"
cd "$(dirname "$exe")"
mkdir -p 'C:\'   # the code starts the drawer script with WorkingDirectory "C:\"
mkdir -p 'c:/Saved Pictures'   # Imágenes de productos lists "c:\Saved Pictures" through My.Computer.FileSystem, which reads "\" as "/"
# Missing art that the code loads from Windows paths (a plain file name here): the blank placeholder.
for f in 'C:\Imagenes\TABURETE2.png' 'C:\Imagenes\TableSZV.png' 'C:\imagenes\flechader3.png' \
         'C:\imagenes\flechaizq3.png' 'C:\imagenes\App\logocdcOK-chico.png' 'C:\imagenes\App\logoempresaOK-chico.png'; do
  [ -f "$f" ] || cp "$OLDPWD/Resources/blank.png" "$f"
done
if [ -n "$DISPLAY" ]; then exec mono TpvComercio.exe
else exec xvfb-run -a -s "-screen 0 1280x1024x24" mono TpvComercio.exe; fi
