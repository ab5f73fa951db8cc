/*
 * Tests the interop declarations. A theory checks, for four coclasses, that each public method
 * they declare implements some interface method and agrees with it on DispId. A fact checks that
 * reading ImageLists from a wrapper that was never created throws.
 */
using System;
using System.Linq;
using System.Reflection;
using System.Runtime.InteropServices;
using System.Windows.Forms;
using AxDorraLor;
using Xunit;

namespace DorraLor.Tests
{
    public class InteropTests
    {
        [Theory]
        [InlineData(typeof(cListImagesClass))]
        [InlineData(typeof(cListImageClass))]
        [InlineData(typeof(cImageListClass))]
        [InlineData(typeof(cImageListsClass))]
        public void EveryMemberIsReachedThroughAnInterfaceWithTheSameDispId(Type coclass)
        {
            // GetInterfaceMap pairs each interface slot with the class method that fills it. A
            // method serving two interfaces yields two pairs, and both are checked.
            var pairs = coclass.GetInterfaces().Select(coclass.GetInterfaceMap)
                .SelectMany(map => map.TargetMethods.Select((target, i) => new { target, slot = map.InterfaceMethods[i] })).ToList();
            var declared = coclass.GetMethods(BindingFlags.Public | BindingFlags.Instance | BindingFlags.DeclaredOnly);
            // Stops the loop from passing without checking anything when the class declares no
            // methods.
            Assert.NotEmpty(declared);
            foreach (var method in declared)
            {
                var reached = pairs.Where(pair => pair.target == method).Select(pair => pair.slot).ToList();
                Assert.True(reached.Count > 0, coclass.Name + "." + method.Name + " is reached through none of its interfaces");
                var classId = method.GetCustomAttribute<DispIdAttribute>();
                foreach (var slot in reached)
                {
                    var interfaceId = slot.GetCustomAttribute<DispIdAttribute>();
                    // A side without a DispId is skipped rather than failed.
                    if (classId != null && interfaceId != null)
                    {
                        Assert.True(classId.Value == interfaceId.Value, coclass.Name + "." + method.Name + " has DispId " + classId.Value + ", " + slot.DeclaringType.Name + " " + interfaceId.Value);
                    }
                }
            }
        }

        [Fact]
        public void ImageListsBeforeTheControlIsCreatedThrowsInvalidState()
        {
            // The wrapper is built but never sited or created, so it holds no ActiveX object yet.
            using (var control = new AxlvImageList())
            {
                Assert.Throws<AxHost.InvalidActiveXStateException>(() => control.ImageLists);
            }
        }
    }
}
