#!/bin/sh
# Builds every project: FeelEdit, its DirectInput stand-in, Hook, its example and the tests.
set -e
cd "$(dirname "$0")"
dotnet build FeelEdit.slnx -c Release
