/*
 * Checks that application shutdown saves the settings once when SaveMySettingsOnExit is on and not
 * at all when it is off. It counts SettingsSaving events while calling the base class's shutdown
 * handler directly.
 */
using System.Configuration;
using System.Reflection;
using Diff_Age_Calculator.My;
using Microsoft.VisualBasic.ApplicationServices;
using Xunit;

namespace Diff_Age_Calculator.Tests;

public class MySettingsTests
{
    // Raises the application's Shutdown event as the application does when it ends, and counts the saves.
    private static int SavesOnShutdown()
    {
        var saves = 0;
        SettingsSavingEventHandler count = (sender, e) => saves++;
        MySettingsProperty.Settings.SettingsSaving += count;
        try
        {
            // OnShutdown is protected on the base class, so reflection is needed to call it; null
            // passes no arguments.
            typeof(WindowsFormsApplicationBase).GetMethod("OnShutdown", BindingFlags.Instance | BindingFlags.NonPublic).Invoke(MyProject.Application, null);
        }
        finally
        {
            // The settings object is shared, so the handler is removed even on failure to keep
            // counts out of later tests.
            MySettingsProperty.Settings.SettingsSaving -= count;
        }

        return saves;
    }

    [Fact]
    public void TheSettingsAreSavedWhenTheApplicationShutsDown()
    {
        Assert.Same(MySettings.Default, MySettingsProperty.Settings);
        Assert.Equal(1, SavesOnShutdown());
    }

    [Fact]
    public void WithSaveMySettingsOnExitOffShutdownSavesNothing()
    {
        MyProject.Application.SaveMySettingsOnExit = false;
        try
        {
            Assert.Equal(0, SavesOnShutdown());
        }
        finally
        {
            // The application object is one static instance shared by all tests, so the setting is
            // put back.
            MyProject.Application.SaveMySettingsOnExit = true;
        }
    }
}
