#!/usr/bin/env bash
# Starts SWF Visualizer under Mono. The stand-in download and update server (stubs/Servidor)
# serves a folder with the published version.ini and the four interop DLLs, and the program
# reaches it as its proxy; the server stops when the program ends.
set -e
cd "$(dirname "$0")"
dotnet build -nologo -v q src/SWFVisualizer.vbproj
dotnet build -nologo -v q stubs/Servidor/Servidor.vbproj
programa=src/bin/Debug/net48
servido=$(mktemp -d)
mkdir -p "$servido/downloads.example/swf-visualizer" "$servido/downloads.example/Proyectos/SWF Visualizer"
printf '[VERSION]\r\nversion=1300\r\n' > "$servido/downloads.example/swf-visualizer/version.ini"
cp "$programa"/*Interop.*.dll "$servido/downloads.example/Proyectos/SWF Visualizer/"
puerto=${PUERTO:-8765}
mono stubs/Servidor/bin/Debug/net48/Servidor.exe "$servido" "$puerto" &
servidor=$!
trap 'kill $servidor; rm -rf "$servido"' EXIT
cd "$programa"
http_proxy=http://127.0.0.1:$puerto MONO_IOMAP=all mono "SWF Visualizer.exe" "$@"
