#!/bin/bash
# Builds 设鬼搜索 and starts it as a user would, on the stand-ins of stubs/ (see README).
cd "$(dirname "$0")"
dotnet build src/设鬼搜索.vbproj -o out/app -v q -nologo || exit 1
. stubs/up.sh || exit 1
mono out/app/设鬼搜索.exe
