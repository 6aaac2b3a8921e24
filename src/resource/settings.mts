<?xml version="1.0" encoding="utf-8"?>
<configuration>
  <appSettings>
    <!--   Matrix Language Setting -->
    <add key="language" value=""/>
    <add key="languageAlwaysShow" value="true"/>
  </appSettings>
</configuration>
