/*
 * Refund counterpart of the charge notification. RefundCompletedEvent holds the refunded
 * enrollments. When it is published through MediatR, RefundCompletedSendEmailEventHandler has
 * PushEmailRequestFactory build one refund email from the whole list and awaits
 * IStoreEmailService.PushEmailAsync to send it.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using Pelvenor.CourseMaterialsPortal.Business.Entities;
using Pelvenor.CourseMaterialsPortal.Business.Factories;
using Pelvenor.CourseMaterialsPortal.Business.Services;
using CSharpFunctionalExtensions;
using MediatR;

namespace Pelvenor.CourseMaterialsPortal.Business.Events
{
    public class RefundCompletedSendEmailEventHandler : INotificationHandler<RefundCompletedEvent>
    {
        private readonly IStoreEmailService _storeEmailService;
        private readonly PushEmailRequestFactory _emailFactory;

        public RefundCompletedSendEmailEventHandler(IStoreEmailService storeEmailService, PushEmailRequestFactory emailFactory)
        {
            _storeEmailService = storeEmailService;
            _emailFactory = emailFactory;
        }

        public async System.Threading.Tasks.Task Handle(RefundCompletedEvent notification, System.Threading.CancellationToken cancellationToken)
        {

            // One email is built for the entire list, not one per enrollment.
            var result = _emailFactory.CreateRefundEmail(notification.RefundList);
            await _storeEmailService.PushEmailAsync(result);
        }
    }

    public class RefundCompletedEvent : INotification
    {
        public List<Enrollment> RefundList { get; private set; }

        public RefundCompletedEvent(List<Enrollment> refunds)
        {
            // Null and empty lists both throw here, so CreateRefundEmail can take the name, term
            // and address from the first enrollment.
            if (refunds == null || !refunds.Any())
                throw new ArgumentNullException("Enrollment can not be null");

            RefundList = refunds;
        }
        
    }
}
